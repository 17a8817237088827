using System.Collections.Generic;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen;

public partial class FinanceReportFrm : global::System.Windows.Forms.Form
{
    private void TreeView2_AfterSelect(object sender, System.Windows.Forms.TreeViewEventArgs e)
    {
        if (PLRadio.Checked == true)
        {
            if (SummaryChk.Checked == false)
            {
                TextBox1.Text = "";
                TextBox2.Text = "";
                TextBox3.Text = "";
                TextBox4.Text = "";
                System.Windows.Forms.TreeNode selectedNode = e.Node;
                var strings = new List<string>();
                while (selectedNode is not null)
                {
                    strings.Insert(0, selectedNode.Text);
                    selectedNode = selectedNode.Parent;
                }

                if (strings.Count > 0) TextBox1.Text = strings[0];
                if (strings.Count > 1) TextBox2.Text = strings[1];
                if (strings.Count > 2) TextBox3.Text = strings[2];
                if (strings.Count > 3) TextBox4.Text = strings[3];
                if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "") LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'";
                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "") LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'";
                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                {
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'";
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = System.Drawing.Color.White;
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = System.Drawing.Color.Black;
                }

                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                {
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'and LED_SUBGROUP ='" + TextBox4.Text.Replace("'", "''") + "'";
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = System.Drawing.Color.White;
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = System.Drawing.Color.Black;
                }

                double sum2 = 0d;
                foreach (System.Windows.Forms.DataGridViewRow dataGridViewRow in LedgerHeadTblDataGridView.Rows)
                {
                    if (dataGridViewRow.Cells[2].Value is not null && !Information.IsDBNull(RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[2].Value)))
                    {
                        sum2 += Conversion.Val(RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[2].Value));
                    }
                }

                if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text == "Operating Revenue")
                {
                    if (inclzerovaluechk.Checked == true)
                    {
                        var strop = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                        var strcrtrefund = string.Format(strop, sum2).Replace(",", "");
                        if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView2.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView2.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                        {
                            PandLVerticalTBLBindingSource.AddNew();
                            var currentRowPT = PandLVerticalTBLDataGridView.CurrentRow;
                            if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                            {
                                currentRowPT.Cells[2].Value = e.Node.Text + "  [" + strcrtrefund + "]";
                                currentRowPT.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                            }

                            if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                            {
                                currentRowPT.Cells[2].Value = "     " + e.Node.Text + "  [" + strcrtrefund + "]";
                                currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                            }

                            if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                            {
                                currentRowPT.Cells[2].Value = "          " + e.Node.Text + "  [" + strcrtrefund + "]";
                                currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                            }

                            if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                            {
                                currentRowPT.Cells[2].Value = "               " + e.Node.Text + "  [" + strcrtrefund + "]";
                                currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
                            }
                        }
                    }
                    else
                    {
                        if (sum2 != 0d)
                        {
                            var strop = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                            var strcrtrefund = string.Format(strop, sum2).Replace(",", "");
                            if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView2.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView2.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                            {
                                PandLVerticalTBLBindingSource.AddNew();
                                var currentRowPT = PandLVerticalTBLDataGridView.CurrentRow;
                                if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    currentRowPT.Cells[2].Value = "DIRECT INCOME / REVENUE";
                                    currentRowPT.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                    currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    currentRowPT.Cells[2].Value = "     " + e.Node.Text + "  [" + strcrtrefund + "]";
                                    currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                                {
                                    currentRowPT.Cells[2].Value = "          " + e.Node.Text + "  [" + strcrtrefund + "]";
                                    currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                                {
                                    currentRowPT.Cells[2].Value = "               " + e.Node.Text + "  [" + strcrtrefund + "]";
                                    currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
                                }
                            }
                        }
                    }

                    if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                    {
                        foreach (System.Windows.Forms.DataGridViewRow dataGridViewRow in LedgerHeadTblDataGridView.Rows)
                        {
                            if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(dataGridViewRow.Cells[7].Value, "", false), Operators.CompareObjectEqual(dataGridViewRow.Cells[8].Value, "", false)), Operators.CompareObjectEqual(dataGridViewRow.Cells[9].Value, "", false)), Operators.CompareObjectEqual(dataGridViewRow.Cells[10].Value, "", false))))
                            {
                                var str = Conversions.ToString(dataGridViewRow.Cells[2].Value);
                                var str2 = Conversions.ToString(dataGridViewRow.Cells[2].Value);
                                string result;
                                if (Operators.CompareString(str = Strings.Left(str, 1), "-", false) == 0)
                                {
                                    var expression = str2;
                                    result = Strings.Replace(expression, "-", "", 1, -1, CompareMethod.Binary);
                                    str2 = result;
                                }

                                if (inclzerovaluechk.Checked == true)
                                {
                                    PandLVerticalTBLBindingSource.AddNew();
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                    if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text == "Operating Revenue")
                                    {
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[1].Value);
                                        if (Operators.CompareString(str, "-", false) == 0)
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = str2;
                                        }
                                        else
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = str2;
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }
                                }
                                else if (Operators.ConditionalCompareObjectNotEqual(dataGridViewRow.Cells[2].Value, "0", false))
                                {
                                    PandLVerticalTBLBindingSource.AddNew();
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                    if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text == "Operating Revenue")
                                    {
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[1].Value);
                                        if (Operators.CompareString(str, "-", false) == 0)
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = str2;
                                        }
                                        else
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = str2;
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }
                                }
                            }
                        }
                    }

                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                    {
                        foreach (System.Windows.Forms.DataGridViewRow dataGridViewRow in LedgerHeadTblDataGridView.Rows)
                        {
                            if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(dataGridViewRow.Cells[7].Value, "", false), Operators.CompareObjectNotEqual(dataGridViewRow.Cells[8].Value, "", false)), Operators.CompareObjectEqual(dataGridViewRow.Cells[9].Value, "", false)), Operators.CompareObjectEqual(dataGridViewRow.Cells[10].Value, "", false))))
                            {
                                var str3 = Conversions.ToString(dataGridViewRow.Cells[2].Value);
                                var str4 = Conversions.ToString(dataGridViewRow.Cells[2].Value);
                                string result2;
                                if (Operators.CompareString(str3 = Strings.Left(str3, 1), "-", false) == 0)
                                {
                                    var expression = str4;
                                    result2 = Strings.Replace(expression, "-", "", 1, -1, CompareMethod.Binary);
                                    str4 = result2;
                                }

                                if (inclzerovaluechk.Checked == true)
                                {
                                    PandLVerticalTBLBindingSource.AddNew();
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                    if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text == "Operating Revenue")
                                    {
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[1].Value);
                                        if (Operators.CompareString(str3, "-", false) == 0)
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = str4;
                                        }
                                        else
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = str4;
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }
                                }
                                else if (Operators.ConditionalCompareObjectNotEqual(dataGridViewRow.Cells[2].Value, "0", false))
                                {
                                    PandLVerticalTBLBindingSource.AddNew();
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                    if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text == "Operating Revenue")
                                    {
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[1].Value);
                                        if (Operators.CompareString(str3, "-", false) == 0)
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = str4;
                                        }
                                        else
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = str4;
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }
                                }
                            }
                        }
                    }

                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                    {
                        foreach (System.Windows.Forms.DataGridViewRow dataGridViewRow in LedgerHeadTblDataGridView.Rows)
                        {
                            if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(dataGridViewRow.Cells[7].Value, "", false), Operators.CompareObjectNotEqual(dataGridViewRow.Cells[8].Value, "", false)), Operators.CompareObjectNotEqual(dataGridViewRow.Cells[9].Value, "", false)), Operators.CompareObjectEqual(dataGridViewRow.Cells[10].Value, "", false))))
                            {
                                var str5 = Conversions.ToString(dataGridViewRow.Cells[2].Value);
                                var str6 = Conversions.ToString(dataGridViewRow.Cells[2].Value);
                                string result3;
                                if (Operators.CompareString(str5 = Strings.Left(str5, 1), "-", false) == 0)
                                {
                                    var expression = str6;
                                    result3 = Strings.Replace(expression, "-", "", 1, -1, CompareMethod.Binary);
                                    str6 = result3;
                                }

                                if (inclzerovaluechk.Checked == true)
                                {
                                    PandLVerticalTBLBindingSource.AddNew();
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                    if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text == "Operating Revenue")
                                    {
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[1].Value);
                                        if (Operators.CompareString(str5, "-", false) == 0)
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = str6;
                                        }
                                        else
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = str6;
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }
                                }
                                else if (Operators.ConditionalCompareObjectNotEqual(dataGridViewRow.Cells[2].Value, "0", false))
                                {
                                    PandLVerticalTBLBindingSource.AddNew();
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                    if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text == "Operating Revenue")
                                    {
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[1].Value);
                                        if (Operators.CompareString(str5, "-", false) == 0)
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = str6;
                                        }
                                        else
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = str6;
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }
                                }
                            }
                        }
                    }

                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                    {
                        foreach (System.Windows.Forms.DataGridViewRow dataGridViewRow in LedgerHeadTblDataGridView.Rows)
                        {
                            if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(dataGridViewRow.Cells[7].Value, "", false), Operators.CompareObjectNotEqual(dataGridViewRow.Cells[8].Value, "", false)), Operators.CompareObjectNotEqual(dataGridViewRow.Cells[9].Value, "", false)), Operators.CompareObjectNotEqual(dataGridViewRow.Cells[10].Value, "", false))))
                            {
                                var str7 = Conversions.ToString(dataGridViewRow.Cells[2].Value);
                                var str8 = Conversions.ToString(dataGridViewRow.Cells[2].Value);
                                string result4;
                                if (Operators.CompareString(str7 = Strings.Left(str7, 1), "-", false) == 0)
                                {
                                    var expression = str8;
                                    result4 = Strings.Replace(expression, "-", "", 1, -1, CompareMethod.Binary);
                                    str8 = result4;
                                }

                                if (inclzerovaluechk.Checked == true)
                                {
                                    PandLVerticalTBLBindingSource.AddNew();
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                    if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text == "Operating Revenue")
                                    {
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[1].Value);
                                        if (Operators.CompareString(str7, "-", false) == 0)
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = str8;
                                        }
                                        else
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = str8;
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                        }
                                    }
                                }
                                else if (Operators.ConditionalCompareObjectNotEqual(dataGridViewRow.Cells[2].Value, "0", false))
                                {
                                    PandLVerticalTBLBindingSource.AddNew();
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[0].Value);
                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                    if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text == "Operating Revenue")
                                    {
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(dataGridViewRow.Cells[1].Value);
                                        if (Operators.CompareString(str7, "-", false) == 0)
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = str8;
                                        }
                                        else
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = str8;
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
                System.Windows.Forms.TreeNode selectedNode2 = e.Node;
                var strings2 = new List<string>();
                while (selectedNode2 is not null)
                {
                    strings2.Insert(0, selectedNode2.Text);
                    selectedNode2 = selectedNode2.Parent;
                }

                if (strings2.Count > 0) TextBox1.Text = strings2[0];
                if (strings2.Count > 1) TextBox2.Text = strings2[1];
                if (strings2.Count > 2) TextBox3.Text = strings2[2];
                if (strings2.Count > 3) TextBox4.Text = strings2[3];
                if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "") LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'";
                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "") LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'";
                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                {
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'";
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = System.Drawing.Color.White;
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = System.Drawing.Color.Black;
                }

                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                {
                    LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'and LED_GROUP ='" + TextBox3.Text.Replace("'", "''") + "'and LED_SUBGROUP ='" + TextBox4.Text.Replace("'", "''") + "'";
                    PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = System.Drawing.Color.White;
                    PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = System.Drawing.Color.Black;
                }

                double sum = 0d;
                foreach (System.Windows.Forms.DataGridViewRow dataGridViewRow2 in LedgerHeadTblDataGridView.Rows)
                {
                    if (dataGridViewRow2.Cells[2].Value is not null && !Information.IsDBNull(RuntimeHelpers.GetObjectValue(dataGridViewRow2.Cells[2].Value)))
                    {
                        sum += Conversion.Val(RuntimeHelpers.GetObjectValue(dataGridViewRow2.Cells[2].Value));
                    }
                }

                if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text == "Operating Revenue")
                {
                    if (inclzerovaluechk.Checked == true)
                    {
                        var strop = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                        var strcrtrefund = string.Format(strop, sum).Replace(",", "");
                        if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView2.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView2.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                        {
                            PandLVerticalTBLBindingSource.AddNew();
                            var currentRowPT = PandLVerticalTBLDataGridView.CurrentRow;
                            if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                            {
                                currentRowPT.Cells[2].Value = e.Node.Text + "  [" + strcrtrefund + "]";
                                currentRowPT.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                            }

                            if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                            {
                                currentRowPT.Cells[2].Value = "     " + e.Node.Text + "  [" + strcrtrefund + "]";
                                currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                            }

                            if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                            {
                                var amountSign = Strings.Left(strcrtrefund, 1);
                                var amountText = strcrtrefund;
                                if (amountSign == "-")
                                {
                                    amountText = Strings.Replace(amountText, "-", "", 1, -1, CompareMethod.Binary);
                                }

                                if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text == "Operating Revenue")
                                {
                                    currentRowPT.Cells[2].Value = "          " + e.Node.Text;
                                    if (amountSign == "-")
                                    {
                                        currentRowPT.Cells[6].Value = "0";
                                        currentRowPT.Cells[7].Value = amountText;
                                    }
                                    else
                                    {
                                        currentRowPT.Cells[6].Value = amountText;
                                        currentRowPT.Cells[7].Value = "0";
                                    }

                                    currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                }
                            }

                            if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                            {
                                currentRowPT.Cells[2].Value = "               " + e.Node.Text + "  [" + strcrtrefund + "]";
                                currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
                            }
                        }
                    }
                    else
                    {
                        if (sum != 0d)
                        {
                            var strop = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                            var strcrtrefund = string.Format(strop, sum).Replace(",", "");
                            if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView2.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView2.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                            {
                                PandLVerticalTBLBindingSource.AddNew();
                                var currentRowPT = PandLVerticalTBLDataGridView.CurrentRow;
                                if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    currentRowPT.Cells[2].Value = "DIRECT INCOME / REVENUE";
                                    currentRowPT.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                    currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    currentRowPT.Cells[2].Value = "     " + e.Node.Text + "  [" + strcrtrefund + "]";
                                    currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                                {
                                    var amountSign = Strings.Left(strcrtrefund, 1);
                                    var amountText = strcrtrefund;
                                    if (amountSign == "-")
                                    {
                                        amountText = Strings.Replace(amountText, "-", "", 1, -1, CompareMethod.Binary);
                                    }

                                    if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text == "Operating Revenue")
                                    {
                                        currentRowPT.Cells[2].Value = "          " + e.Node.Text;
                                        if (amountSign == "-")
                                        {
                                            currentRowPT.Cells[6].Value = "0";
                                            currentRowPT.Cells[7].Value = amountText;
                                        }
                                        else
                                        {
                                            currentRowPT.Cells[6].Value = amountText;
                                            currentRowPT.Cells[7].Value = "0";
                                        }

                                        currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                    }
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                                {
                                    currentRowPT.Cells[2].Value = "               " + e.Node.Text + "  [" + strcrtrefund + "]";
                                    currentRowPT.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
                                }
                            }
                        }
                    }
                }
            }
        }
    }
}
