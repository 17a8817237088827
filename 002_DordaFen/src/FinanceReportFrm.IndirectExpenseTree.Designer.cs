using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace DordaFen
{
    public partial class FinanceReportFrm : System.Windows.Forms.Form
    {
        #region Private Methods

        private void TreeView5_AfterSelect(object sender, TreeViewEventArgs e)
        {
            if (PLRadio.Checked)
            {
                if (!SummaryChk.Checked)
                {

                    TextBox1.Text = "";
                    TextBox2.Text = "";
                    TextBox3.Text = "";
                    TextBox4.Text = "";

                    // Start with the clicked node
                    TreeNode node = e.Node;

                    // Build path from root to clicked node
                    List<string> path = new List<string>();

                    while (node != null)
                    {
                        // Insert at beginning to maintain root → leaf order
                        path.Insert(0, node.Text);
                        node = node.Parent;
                    }

                    // Safe assignment
                    if (path.Count > 0) TextBox1.Text = path[0];
                    if (path.Count > 1) TextBox2.Text = path[1];
                    if (path.Count > 2) TextBox3.Text = path[2];
                    if (path.Count > 3) TextBox4.Text = path[3];

                    if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "") LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'";
                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "") LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'";
                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                    {
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'";
                        PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White;
                        PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black;
                    }
                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                    {
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'and LED_SUBGROUP ='" + TextBox4.Text.Replace("'", "''") + "'";
                        PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White;
                        PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black;
                    }

                    double Total = 0;
                    foreach (DataGridViewRow row in LedgerHeadTblDataGridView.Rows)
                    {

                        if (row.Cells[2].Value != null && !Information.IsDBNull(row.Cells[2].Value)) Total += Conversion.Val(row.Cells[2].Value);

                    }

                    if (TextBox1.Text == "EXPENSES" & TextBox2.Text != "Direct Cost / Cost of Sales")
                    {
                        if (inclzerovaluechk.Checked)
                        {
                            string Formt = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                            var result = string.Format(Formt, Total).Replace(",", "");

                            object nodeTag = TreeView5.SelectedNode.Tag;
                            if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(nodeTag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(nodeTag, null, "TypeCode", new object[0], null, null, null), 4, false))
                            {
                                PandLVerticalTBLBindingSource.AddNew();


                                var headingRow = PandLVerticalTBLDataGridView.CurrentRow;
                                if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    headingRow.Cells[2].Value = "INDIRECT EXPENSES";
                                    headingRow.DefaultCellStyle.BackColor = Color.Teal;
                                    headingRow.DefaultCellStyle.ForeColor = Color.White;
                                }
                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    headingRow.Cells[2].Value = "     " + e.Node.Text + "  " + "[" + result + "]";
                                    headingRow.DefaultCellStyle.ForeColor = Color.Red;
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                                {
                                    headingRow.Cells[2].Value = "          " + e.Node.Text + "  " + "[" + result + "]";
                                    headingRow.DefaultCellStyle.ForeColor = Color.Blue;
                                }
                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                                {
                                    headingRow.Cells[2].Value = "               " + e.Node.Text + "  " + "[" + result + "]";
                                    headingRow.DefaultCellStyle.ForeColor = Color.Indigo;
                                }

                            }
                        }
                        else
                        {
                            if (!(Total == 0))
                            {
                                string Formt = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                                var result = string.Format(Formt, Total).Replace(",", "");

                                object nodeTag = TreeView5.SelectedNode.Tag;
                                if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(nodeTag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(nodeTag, null, "TypeCode", new object[0], null, null, null), 4, false))
                                {
                                    PandLVerticalTBLBindingSource.AddNew();
                                    var headingRow = PandLVerticalTBLDataGridView.CurrentRow;
                                    if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                                    {
                                        headingRow.Cells[2].Value = "INDIRECT EXPENSES";
                                        headingRow.DefaultCellStyle.BackColor = Color.Teal;
                                        headingRow.DefaultCellStyle.ForeColor = Color.White;
                                    }
                                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                                    {
                                        headingRow.Cells[2].Value = "     " + e.Node.Text + "  " + "[" + result + "]";
                                        headingRow.DefaultCellStyle.ForeColor = Color.Red;
                                    }

                                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                                    {
                                        headingRow.Cells[2].Value = "          " + e.Node.Text + "  " + "[" + result + "]";
                                        headingRow.DefaultCellStyle.ForeColor = Color.Blue;
                                    }
                                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                                    {
                                        headingRow.Cells[2].Value = "               " + e.Node.Text + "  " + "[" + result + "]";
                                        headingRow.DefaultCellStyle.ForeColor = Color.Indigo;
                                    }

                                }
                            }
                        }
                        if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                        {
                            foreach (DataGridViewRow row in LedgerHeadTblDataGridView.Rows)
                            {

                                if (Conversions.ToBoolean(((Operators.ConditionalCompareObjectNotEqual(row.Cells[7].Value, "", false)) & (Operators.ConditionalCompareObjectEqual(row.Cells[8].Value, "", false)) & (Operators.ConditionalCompareObjectEqual(row.Cells[9].Value, "", false)) & (Operators.ConditionalCompareObjectEqual(row.Cells[10].Value, "", false))) == true))
                                {


                                    string sample = Conversions.ToString(row.Cells[2].Value);
                                    string sampl2 = Conversions.ToString(row.Cells[2].Value);
                                    string noddd = Strings.Left(sample, 1);

                                    if (Strings.Trim(noddd) == "-")
                                    {
                                        string s = sampl2;
                                        string Value = Strings.Replace(s, "-", "", 1, -1, CompareMethod.Binary);
                                        sampl2 = Value;
                                    }

                                    if (inclzerovaluechk.Checked)
                                    {
                                        PandLVerticalTBLBindingSource.AddNew();
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", row.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = row.Cells[0].Value;
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (TextBox1.Text == "EXPENSES" & TextBox2.Text != "Direct Cost / Cost of Sales")
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = row.Cells[1].Value;
                                            if (Strings.Trim(noddd) == "-")
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = sampl2;
                                            }
                                            else
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = sampl2;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                    }
                                    else
                                        if (Operators.ConditionalCompareObjectNotEqual(row.Cells[2].Value, "0", false))
                                    {
                                        PandLVerticalTBLBindingSource.AddNew();
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", row.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = row.Cells[0].Value;
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (TextBox1.Text == "EXPENSES" & TextBox2.Text != "Direct Cost / Cost of Sales")
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = row.Cells[1].Value;
                                            if (Strings.Trim(noddd) == "-")
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = sampl2;
                                            }
                                            else
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = sampl2;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                    }
                                }
                            }
                        }

                        if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                        {
                            foreach (DataGridViewRow row in LedgerHeadTblDataGridView.Rows)
                            {

                                if (Conversions.ToBoolean(((Operators.ConditionalCompareObjectNotEqual(row.Cells[7].Value, "", false)) & (Operators.ConditionalCompareObjectNotEqual(row.Cells[8].Value, "", false)) & (Operators.ConditionalCompareObjectEqual(row.Cells[9].Value, "", false)) & (Operators.ConditionalCompareObjectEqual(row.Cells[10].Value, "", false))) == true))
                                {
                                    string sample = Conversions.ToString(row.Cells[2].Value);
                                    string sampl2 = Conversions.ToString(row.Cells[2].Value);
                                    string noddd = Strings.Left(sample, 1);

                                    if (Strings.Trim(noddd) == "-")
                                    {
                                        string s = sampl2;
                                        string Value = Strings.Replace(s, "-", "", 1, -1, CompareMethod.Binary);
                                        sampl2 = Value;
                                    }

                                    if (inclzerovaluechk.Checked)
                                    {
                                        PandLVerticalTBLBindingSource.AddNew();
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", row.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = row.Cells[0].Value;
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (TextBox1.Text == "EXPENSES" & TextBox2.Text != "Direct Cost / Cost of Sales")
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = row.Cells[1].Value;
                                            if (Strings.Trim(noddd) == "-")
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = sampl2;
                                            }
                                            else
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = sampl2;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                    }
                                    else
                                        if (Operators.ConditionalCompareObjectNotEqual(row.Cells[2].Value, "0", false))
                                    {
                                        PandLVerticalTBLBindingSource.AddNew();
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", row.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = row.Cells[0].Value;
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (TextBox1.Text == "EXPENSES" & TextBox2.Text != "Direct Cost / Cost of Sales")
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = row.Cells[1].Value;
                                            if (Strings.Trim(noddd) == "-")
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = sampl2;
                                            }
                                            else
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = sampl2;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                    }
                                }
                            }
                        }

                        if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                        {
                            foreach (DataGridViewRow row in LedgerHeadTblDataGridView.Rows)
                            {

                                if (Conversions.ToBoolean(((Operators.ConditionalCompareObjectNotEqual(row.Cells[7].Value, "", false)) & (Operators.ConditionalCompareObjectNotEqual(row.Cells[8].Value, "", false)) & (Operators.ConditionalCompareObjectNotEqual(row.Cells[9].Value, "", false)) & (Operators.ConditionalCompareObjectEqual(row.Cells[10].Value, "", false))) == true))
                                {
                                    string sample = Conversions.ToString(row.Cells[2].Value);
                                    string sampl2 = Conversions.ToString(row.Cells[2].Value);
                                    string noddd = Strings.Left(sample, 1);

                                    if (Strings.Trim(noddd) == "-")
                                    {
                                        string s = sampl2;
                                        string Value = Strings.Replace(s, "-", "", 1, -1, CompareMethod.Binary);
                                        sampl2 = Value;
                                    }

                                    if (inclzerovaluechk.Checked)
                                    {
                                        PandLVerticalTBLBindingSource.AddNew();
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", row.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = row.Cells[0].Value;
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (TextBox1.Text == "EXPENSES" & TextBox2.Text != "Direct Cost / Cost of Sales")
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = row.Cells[1].Value;
                                            if (Strings.Trim(noddd) == "-")
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = sampl2;
                                            }
                                            else
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = sampl2;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                    }
                                    else
                                        if (Operators.ConditionalCompareObjectNotEqual(row.Cells[2].Value, "0", false))
                                    {
                                        PandLVerticalTBLBindingSource.AddNew();
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", row.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = row.Cells[0].Value;
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (TextBox1.Text == "EXPENSES" & TextBox2.Text != "Direct Cost / Cost of Sales")
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = row.Cells[1].Value;
                                            if (Strings.Trim(noddd) == "-")
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = sampl2;
                                            }
                                            else
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = sampl2;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                    }
                                }
                            }
                        }

                        if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                        {
                            foreach (DataGridViewRow row in LedgerHeadTblDataGridView.Rows)
                            {

                                if (Conversions.ToBoolean(((Operators.ConditionalCompareObjectNotEqual(row.Cells[7].Value, "", false)) & (Operators.ConditionalCompareObjectNotEqual(row.Cells[8].Value, "", false)) & (Operators.ConditionalCompareObjectNotEqual(row.Cells[9].Value, "", false)) & (Operators.ConditionalCompareObjectNotEqual(row.Cells[10].Value, "", false))) == true))
                                {
                                    string sample = Conversions.ToString(row.Cells[2].Value);
                                    string sampl2 = Conversions.ToString(row.Cells[2].Value);
                                    string noddd = Strings.Left(sample, 1);

                                    if (Strings.Trim(noddd) == "-")
                                    {
                                        string s = sampl2;
                                        string Value = Strings.Replace(s, "-", "", 1, -1, CompareMethod.Binary);
                                        sampl2 = Value;
                                    }


                                    if (inclzerovaluechk.Checked)
                                    {
                                        PandLVerticalTBLBindingSource.AddNew();
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", row.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = row.Cells[0].Value;
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (TextBox1.Text == "EXPENSES" & TextBox2.Text != "Direct Cost / Cost of Sales")
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = row.Cells[1].Value;
                                            if (Strings.Trim(noddd) == "-")
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = sampl2;
                                            }
                                            else
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = sampl2;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                    }
                                    else
                                        if (Operators.ConditionalCompareObjectNotEqual(row.Cells[2].Value, "0", false))
                                    {
                                        PandLVerticalTBLBindingSource.AddNew();
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", row.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = row.Cells[0].Value;
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (TextBox1.Text == "EXPENSES" & TextBox2.Text != "Direct Cost / Cost of Sales")
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = row.Cells[1].Value;
                                            if (Strings.Trim(noddd) == "-")
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = sampl2;
                                            }
                                            else
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = sampl2;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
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

                    // Start with the clicked node
                    TreeNode node = e.Node;

                    // Build path from root to clicked node
                    List<string> path = new List<string>();

                    while (node != null)
                    {
                        // Insert at beginning to maintain root → leaf order
                        path.Insert(0, node.Text);
                        node = node.Parent;
                    }

                    // Safe assignment
                    if (path.Count > 0) TextBox1.Text = path[0];
                    if (path.Count > 1) TextBox2.Text = path[1];
                    if (path.Count > 2) TextBox3.Text = path[2];
                    if (path.Count > 3) TextBox4.Text = path[3];


                    if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "") LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'";
                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "") LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'";
                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                    {
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'";
                        PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White;
                        PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black;
                    }
                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                    {
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'and LED_SUBGROUP ='" + TextBox4.Text.Replace("'", "''") + "'";
                        PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = Color.White;
                        PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = Color.Black;
                    }

                    double Total = 0;
                    foreach (DataGridViewRow row in LedgerHeadTblDataGridView.Rows)
                    {

                        if (row.Cells[2].Value != null && !Information.IsDBNull(row.Cells[2].Value)) Total += Conversion.Val(row.Cells[2].Value);

                    }

                    if (TextBox1.Text == "EXPENSES" & TextBox2.Text != "Direct Cost / Cost of Sales")
                    {
                        if (inclzerovaluechk.Checked)
                        {
                            string Formt = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                            var result = string.Format(Formt, Total).Replace(",", "");

                            object nodeTag = TreeView5.SelectedNode.Tag;
                            if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(nodeTag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(nodeTag, null, "TypeCode", new object[0], null, null, null), 4, false))
                            {
                                PandLVerticalTBLBindingSource.AddNew();


                                var headingRow = PandLVerticalTBLDataGridView.CurrentRow;
                                if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    headingRow.Cells[2].Value = "INDIRECT EXPENSES";
                                    headingRow.DefaultCellStyle.BackColor = Color.Teal;
                                    headingRow.DefaultCellStyle.ForeColor = Color.White;
                                }
                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    headingRow.Cells[2].Value = "     " + e.Node.Text + "  " + "[" + result + "]";
                                    headingRow.DefaultCellStyle.ForeColor = Color.Red;
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                                {

                                    string resultPluss;
                                    string sample = result;
                                    string sampl2 = result;
                                    resultPluss = Strings.Left(sample, 1);


                                    if (Strings.Trim(resultPluss) == "-")
                                    {
                                        string s = sampl2;
                                        string Value = Strings.Replace(s, "-", "", 1, -1, CompareMethod.Binary);
                                        sampl2 = Value;
                                    }
                                    if (TextBox1.Text == "EXPENSES" & TextBox2.Text != "Direct Cost / Cost of Sales")
                                    {
                                        headingRow.Cells[2].Value = "          " + e.Node.Text;
                                        if (Strings.Trim(resultPluss) == "-")
                                        {
                                            headingRow.Cells[6].Value = "0";
                                            headingRow.Cells[7].Value = sampl2;
                                        }
                                        else
                                        {
                                            headingRow.Cells[6].Value = sampl2;
                                            headingRow.Cells[7].Value = "0";
                                        }
                                        headingRow.DefaultCellStyle.ForeColor = Color.Blue;
                                    }
                                }
                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                                {
                                    headingRow.Cells[2].Value = "               " + e.Node.Text + "  " + "[" + result + "]";
                                    headingRow.DefaultCellStyle.ForeColor = Color.Indigo;
                                }
                            }
                        }
                        else
                        {
                            if (!(Total == 0))
                            {
                                string Formt = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                                var result = string.Format(Formt, Total).Replace(",", "");

                                object nodeTag = TreeView5.SelectedNode.Tag;
                                if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(nodeTag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(nodeTag, null, "TypeCode", new object[0], null, null, null), 4, false))
                                {
                                    PandLVerticalTBLBindingSource.AddNew();


                                    var headingRow = PandLVerticalTBLDataGridView.CurrentRow;
                                    if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                                    {
                                        headingRow.Cells[2].Value = "INDIRECT EXPENSES";
                                        headingRow.DefaultCellStyle.BackColor = Color.Teal;
                                        headingRow.DefaultCellStyle.ForeColor = Color.White;
                                    }
                                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                                    {
                                        headingRow.Cells[2].Value = "     " + e.Node.Text + "  " + "[" + result + "]";
                                        headingRow.DefaultCellStyle.ForeColor = Color.Red;
                                    }

                                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                                    {

                                        string resultPluss;
                                        string sample = result;
                                        string sampl2 = result;
                                        resultPluss = Strings.Left(sample, 1);


                                        if (Strings.Trim(resultPluss) == "-")
                                        {
                                            string s = sampl2;
                                            string Value = Strings.Replace(s, "-", "", 1, -1, CompareMethod.Binary);
                                            sampl2 = Value;
                                        }
                                        if (TextBox1.Text == "EXPENSES" & TextBox2.Text != "Direct Cost / Cost of Sales")
                                        {
                                            headingRow.Cells[2].Value = "          " + e.Node.Text;
                                            if (Strings.Trim(resultPluss) == "-")
                                            {
                                                headingRow.Cells[6].Value = "0";
                                                headingRow.Cells[7].Value = sampl2;
                                            }
                                            else
                                            {
                                                headingRow.Cells[6].Value = sampl2;
                                                headingRow.Cells[7].Value = "0";
                                            }
                                            headingRow.DefaultCellStyle.ForeColor = Color.Blue;
                                        }
                                    }
                                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                                    {
                                        headingRow.Cells[2].Value = "               " + e.Node.Text + "  " + "[" + result + "]";
                                        headingRow.DefaultCellStyle.ForeColor = Color.Indigo;
                                    }
                                }
                            }
                        }
                    }
                }
            }
        }

        #endregion
    }

}
