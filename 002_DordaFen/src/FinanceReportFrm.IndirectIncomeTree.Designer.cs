using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;

namespace DordaFen
{
    public partial class FinanceReportFrm : System.Windows.Forms.Form
    {
        private void TreeView4_AfterSelect(object sender, System.Windows.Forms.TreeViewEventArgs e)
        {
            if (PLRadio.Checked == true)
            {
                if (SummaryChk.Checked == false)
                {
                    TextBox1.Text = "";
                    TextBox2.Text = "";
                    TextBox3.Text = "";
                    TextBox4.Text = "";

                    var currentnode = e.Node;
                    var items = new System.Collections.Generic.List<string>();
                    while (currentnode != null)
                    {
                        items.Insert(0, currentnode.Text);
                        currentnode = currentnode.Parent;
                    }

                    if (items.Count > 0)
                        TextBox1.Text = items[0];
                    if (items.Count > 1)
                        TextBox2.Text = items[1];
                    if (items.Count > 2)
                        TextBox3.Text = items[2];
                    if (items.Count > 3)
                        TextBox4.Text = items[3];

                    if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'";
                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'";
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

                    double Balance = 0;
                    foreach (System.Windows.Forms.DataGridViewRow MyLedgerTblRow in LedgerHeadTblDataGridView.Rows)
                    {
                        if (MyLedgerTblRow.Cells[2].Value is object & !Information.IsDBNull(RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[2].Value)))
                            Balance = Balance + Conversion.Val(RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[2].Value));
                    }

                    if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text != "Operating Revenue")
                    {
                        if (inclzerovaluechk.Checked == true)
                        {
                            string balancevalue = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                            string balancetext = string.Format(balancevalue, Balance).Replace(",", "");

                            if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView4.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView4.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                            {
                                PandLVerticalTBLBindingSource.AddNew();
                                System.Windows.Forms.DataGridViewRow Myrow = PandLVerticalTBLDataGridView.CurrentRow;
                                var withBlock = Myrow;
                                if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    withBlock.Cells[2].Value = "INDIRECT INCOME / REVENUE";
                                    withBlock.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                    withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    withBlock.Cells[2].Value = "     " + e.Node.Text + "  [" + balancetext + "]";
                                    withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                                {
                                    withBlock.Cells[2].Value = "          " + e.Node.Text + "  [" + balancetext + "]";
                                    withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                                {
                                    withBlock.Cells[2].Value = "               " + e.Node.Text + "  [" + balancetext + "]";
                                    withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
                                }
                            }
                        }
                        else
                        {
                            if (Balance != 0d)
                            {
                                string balancevalue = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                                string balancetext = string.Format(balancevalue, Balance).Replace(",", "");

                                if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView4.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView4.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                                {
                                    PandLVerticalTBLBindingSource.AddNew();
                                    System.Windows.Forms.DataGridViewRow Myrow = PandLVerticalTBLDataGridView.CurrentRow;
                                    var withBlock = Myrow;
                                    if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                                    {
                                        withBlock.Cells[2].Value = "INDIRECT INCOME / REVENUE";
                                        withBlock.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                        withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                                    }

                                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                                    {
                                        withBlock.Cells[2].Value = "     " + e.Node.Text + "  [" + balancetext + "]";
                                        withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                                    }

                                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                                    {
                                        withBlock.Cells[2].Value = "          " + e.Node.Text + "  [" + balancetext + "]";
                                        withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                    }

                                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                                    {
                                        withBlock.Cells[2].Value = "               " + e.Node.Text + "  [" + balancetext + "]";
                                        withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
                                    }
                                }
                            }
                        }

                        if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                        {
                            foreach (System.Windows.Forms.DataGridViewRow MyLedgerTblRow in LedgerHeadTblDataGridView.Rows)
                            {
                                if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(MyLedgerTblRow.Cells[7].Value, "", false), Operators.CompareObjectEqual(MyLedgerTblRow.Cells[8].Value, "", false)), Operators.CompareObjectEqual(MyLedgerTblRow.Cells[9].Value, "", false)), Operators.CompareObjectEqual(MyLedgerTblRow.Cells[10].Value, "", false))))
                                {
                                    string BalColumn = Conversions.ToString(MyLedgerTblRow.Cells[2].Value);
                                    string BalColumn2 = Conversions.ToString(MyLedgerTblRow.Cells[2].Value);
                                    string BalColumn3 = Strings.Left(BalColumn, 1);
                                    if (Operators.CompareString(BalColumn3, "-", false) == 0)
                                        BalColumn2 = Strings.Replace(BalColumn2, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                    if (inclzerovaluechk.Checked == true)
                                    {
                                        PandLVerticalTBLBindingSource.AddNew();
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", MyLedgerTblRow.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text != "Operating Revenue")
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[1].Value);
                                            if (Operators.CompareString(BalColumn3, "-", false) == 0)
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = BalColumn2;
                                            }
                                            else
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = BalColumn2;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                    }
                                    else
                                    {
                                        if (Operators.ConditionalCompareObjectNotEqual(MyLedgerTblRow.Cells[2].Value, "0", false))
                                        {
                                            PandLVerticalTBLBindingSource.AddNew();
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", MyLedgerTblRow.Cells[0].Value);
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[0].Value);
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                            if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text != "Operating Revenue")
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[1].Value);
                                                if (Operators.CompareString(BalColumn3, "-", false) == 0)
                                                {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = BalColumn2;
                                                }
                                                else
                                                {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = BalColumn2;
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                                }
                                            }
                                        }
                                    }
                                }
                            }
                        }

                        if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                        {
                            foreach (System.Windows.Forms.DataGridViewRow MyLedgerTblRow in LedgerHeadTblDataGridView.Rows)
                            {
                                if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(MyLedgerTblRow.Cells[7].Value, "", false), Operators.CompareObjectNotEqual(MyLedgerTblRow.Cells[8].Value, "", false)), Operators.CompareObjectEqual(MyLedgerTblRow.Cells[9].Value, "", false)), Operators.CompareObjectEqual(MyLedgerTblRow.Cells[10].Value, "", false))))
                                {
                                    string BalColumn = Conversions.ToString(MyLedgerTblRow.Cells[2].Value);
                                    string BalColumn2 = Conversions.ToString(MyLedgerTblRow.Cells[2].Value);
                                    string BalColumn3 = Strings.Left(BalColumn, 1);
                                    if (Operators.CompareString(BalColumn3, "-", false) == 0)
                                        BalColumn2 = Strings.Replace(BalColumn2, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                    if (inclzerovaluechk.Checked == true)
                                    {
                                        PandLVerticalTBLBindingSource.AddNew();
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", MyLedgerTblRow.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text != "Operating Revenue")
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[1].Value);
                                            if (Operators.CompareString(BalColumn3, "-", false) == 0)
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = BalColumn2;
                                            }
                                            else
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = BalColumn2;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                    }
                                    else
                                    {
                                        if (Operators.ConditionalCompareObjectNotEqual(MyLedgerTblRow.Cells[2].Value, "0", false))
                                        {
                                            PandLVerticalTBLBindingSource.AddNew();
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", MyLedgerTblRow.Cells[0].Value);
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[0].Value);
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                            if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text != "Operating Revenue")
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[1].Value);
                                                if (Operators.CompareString(BalColumn3, "-", false) == 0)
                                                {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = BalColumn2;
                                                }
                                                else
                                                {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = BalColumn2;
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                                }
                                            }
                                        }
                                    }
                                }
                            }
                        }

                        if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                        {
                            foreach (System.Windows.Forms.DataGridViewRow MyLedgerTblRow in LedgerHeadTblDataGridView.Rows)
                            {
                                if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(MyLedgerTblRow.Cells[7].Value, "", false), Operators.CompareObjectNotEqual(MyLedgerTblRow.Cells[8].Value, "", false)), Operators.CompareObjectNotEqual(MyLedgerTblRow.Cells[9].Value, "", false)), Operators.CompareObjectEqual(MyLedgerTblRow.Cells[10].Value, "", false))))
                                {
                                    string BalColumn = Conversions.ToString(MyLedgerTblRow.Cells[2].Value);
                                    string BalColumn2 = Conversions.ToString(MyLedgerTblRow.Cells[2].Value);
                                    string BalColumn3 = Strings.Left(BalColumn, 1);
                                    if (Operators.CompareString(BalColumn3, "-", false) == 0)
                                        BalColumn2 = Strings.Replace(BalColumn2, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                    if (inclzerovaluechk.Checked == true)
                                    {
                                        PandLVerticalTBLBindingSource.AddNew();
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", MyLedgerTblRow.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text != "Operating Revenue")
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[1].Value);
                                            if (Operators.CompareString(BalColumn3, "-", false) == 0)
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = BalColumn2;
                                            }
                                            else
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = BalColumn2;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                    }
                                    else
                                    {
                                        if (Operators.ConditionalCompareObjectNotEqual(MyLedgerTblRow.Cells[2].Value, "0", false))
                                        {
                                            PandLVerticalTBLBindingSource.AddNew();
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", MyLedgerTblRow.Cells[0].Value);
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[0].Value);
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                            if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text != "Operating Revenue")
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[1].Value);
                                                if (Operators.CompareString(BalColumn3, "-", false) == 0)
                                                {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = BalColumn2;
                                                }
                                                else
                                                {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = BalColumn2;
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                                }
                                            }
                                        }
                                    }
                                }
                            }
                        }

                        if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                        {
                            foreach (System.Windows.Forms.DataGridViewRow MyLedgerTblRow in LedgerHeadTblDataGridView.Rows)
                            {
                                if (Conversions.ToBoolean(Operators.AndObject(Operators.AndObject(Operators.AndObject(Operators.CompareObjectNotEqual(MyLedgerTblRow.Cells[7].Value, "", false), Operators.CompareObjectNotEqual(MyLedgerTblRow.Cells[8].Value, "", false)), Operators.CompareObjectNotEqual(MyLedgerTblRow.Cells[9].Value, "", false)), Operators.CompareObjectNotEqual(MyLedgerTblRow.Cells[10].Value, "", false))))
                                {
                                    string BalColumn = Conversions.ToString(MyLedgerTblRow.Cells[2].Value);
                                    string BalColumn2 = Conversions.ToString(MyLedgerTblRow.Cells[2].Value);
                                    string BalColumn3 = Strings.Left(BalColumn, 1);
                                    if (Operators.CompareString(BalColumn3, "-", false) == 0)
                                        BalColumn2 = Strings.Replace(BalColumn2, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                    if (inclzerovaluechk.Checked == true)
                                    {
                                        PandLVerticalTBLBindingSource.AddNew();
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", MyLedgerTblRow.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[0].Value);
                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                        if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text != "Operating Revenue")
                                        {
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[1].Value);
                                            if (Operators.CompareString(BalColumn3, "-", false) == 0)
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = BalColumn2;
                                            }
                                            else
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = BalColumn2;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                            }
                                        }
                                    }
                                    else
                                    {
                                        if (Operators.ConditionalCompareObjectNotEqual(MyLedgerTblRow.Cells[2].Value, "0", false))
                                        {
                                            PandLVerticalTBLBindingSource.AddNew();
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("                     ", MyLedgerTblRow.Cells[0].Value);
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[0].Value);
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                            if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text != "Operating Revenue")
                                            {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[1].Value);
                                                if (Operators.CompareString(BalColumn3, "-", false) == 0)
                                                {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = BalColumn2;
                                                }
                                                else
                                                {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = BalColumn2;
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                                }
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

                    var currentnode = e.Node;
                    var items = new System.Collections.Generic.List<string>();
                    while (currentnode != null)
                    {
                        items.Insert(0, currentnode.Text);
                        currentnode = currentnode.Parent;
                    }

                    if (items.Count > 0)
                        TextBox1.Text = items[0];
                    if (items.Count > 1)
                        TextBox2.Text = items[1];
                    if (items.Count > 2)
                        TextBox3.Text = items[2];
                    if (items.Count > 3)
                        TextBox4.Text = items[3];

                    if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'";
                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                        LedgerHeadTblBindingSource.Filter = "LED_TITTLE = '" + TextBox1.Text.Replace("'", "''") + "'and LED_MAINGROUP ='" + TextBox2.Text.Replace("'", "''") + "'";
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

                    double Balance = 0;
                    foreach (System.Windows.Forms.DataGridViewRow MyLedgerTblRow in LedgerHeadTblDataGridView.Rows)
                    {
                        if (MyLedgerTblRow.Cells[2].Value is object & !Information.IsDBNull(RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[2].Value)))
                            Balance = Balance + Conversion.Val(RuntimeHelpers.GetObjectValue(MyLedgerTblRow.Cells[2].Value));
                    }

                    if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text != "Operating Revenue")
                    {
                        if (inclzerovaluechk.Checked == true)
                        {
                            string balancevalue = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                            string balancetext = string.Format(balancevalue, Balance).Replace(",", "");

                            if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView4.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView4.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                            {
                                PandLVerticalTBLBindingSource.AddNew();
                                System.Windows.Forms.DataGridViewRow Myrow = PandLVerticalTBLDataGridView.CurrentRow;
                                var withBlock = Myrow;
                                if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    withBlock.Cells[2].Value = "INDIRECT INCOME / REVENUE";
                                    withBlock.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                    withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                                {
                                    withBlock.Cells[2].Value = "     " + e.Node.Text + "  [" + balancetext + "]";
                                    withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                                {
                                    var BalColumnText = balancetext;
                                    var BalColumnText2 = balancetext;
                                    var BalColumnText3 = Strings.Left(BalColumnText, 1);
                                    if (Operators.CompareString(BalColumnText3, "-", false) == 0)
                                        BalColumnText2 = Strings.Replace(BalColumnText2, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);

                                    if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text != "Operating Revenue")
                                    {
                                        withBlock.Cells[2].Value = "          " + e.Node.Text;
                                        if (Operators.CompareString(BalColumnText3, "-", false) == 0)
                                        {
                                            withBlock.Cells[6].Value = "0";
                                            withBlock.Cells[7].Value = BalColumnText2;
                                        }
                                        else
                                        {
                                            withBlock.Cells[6].Value = BalColumnText2;
                                            withBlock.Cells[7].Value = "0";
                                        }

                                        withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                    }
                                }

                                if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                                {
                                    withBlock.Cells[2].Value = "               " + e.Node.Text + "  [" + balancetext + "]";
                                    withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
                                }
                            }
                        }
                        else
                        {
                            if (Balance != 0d)
                            {
                                string balancevalue = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                                string balancetext = string.Format(balancevalue, Balance).Replace(",", "");

                                if (Operators.ConditionalCompareObjectGreaterEqual(NewLateBinding.LateGet(TreeView4.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 1, false) && Operators.ConditionalCompareObjectLessEqual(NewLateBinding.LateGet(TreeView4.SelectedNode.Tag, null, "TypeCode", new object[0], null, null, null), 4, false))
                                {
                                    PandLVerticalTBLBindingSource.AddNew();
                                    System.Windows.Forms.DataGridViewRow Myrow = PandLVerticalTBLDataGridView.CurrentRow;
                                    var withBlock = Myrow;
                                    if (TextBox1.Text != "" & TextBox2.Text == "" & TextBox3.Text == "" & TextBox4.Text == "")
                                    {
                                        withBlock.Cells[2].Value = "INDIRECT INCOME / REVENUE";
                                        withBlock.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                        withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                                    }

                                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text == "" & TextBox4.Text == "")
                                    {
                                        withBlock.Cells[2].Value = "     " + e.Node.Text + "  [" + balancetext + "]";
                                        withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                                    }

                                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text == "")
                                    {
                                        var BalColumnText = balancetext;
                                        var BalColumnText2 = balancetext;
                                        var BalColumnText3 = Strings.Left(BalColumnText, 1);
                                        if (Operators.CompareString(BalColumnText3, "-", false) == 0)
                                            BalColumnText2 = Strings.Replace(BalColumnText2, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);

                                        if (TextBox1.Text == "INCOME / REVENUE" & TextBox2.Text != "Operating Revenue")
                                        {
                                            withBlock.Cells[2].Value = "          " + e.Node.Text;
                                            if (Operators.CompareString(BalColumnText3, "-", false) == 0)
                                            {
                                                withBlock.Cells[6].Value = "0";
                                                withBlock.Cells[7].Value = BalColumnText2;
                                            }
                                            else
                                            {
                                                withBlock.Cells[6].Value = BalColumnText2;
                                                withBlock.Cells[7].Value = "0";
                                            }

                                            withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                        }
                                    }

                                    if (TextBox1.Text != "" & TextBox2.Text != "" & TextBox3.Text != "" & TextBox4.Text != "")
                                    {
                                        withBlock.Cells[2].Value = "               " + e.Node.Text + "  [" + balancetext + "]";
                                        withBlock.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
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
