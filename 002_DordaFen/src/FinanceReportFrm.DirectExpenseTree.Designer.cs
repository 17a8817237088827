namespace DordaFen {
    public partial class FinanceReportFrm : System.Windows.Forms.Form {
        private void TreeView3_AfterSelect(object sender, System.Windows.Forms.TreeViewEventArgs e) {
            System.Windows.Forms.TreeNode CNode;
            var ChildList = new System.Collections.Generic.List<string>();
            double OpSum;
            System.Collections.IEnumerator LedgerHeadTblDataGridViewEnumerator = null;
            System.Windows.Forms.DataGridViewRow LedgerHeadTblDataGridViewRow;
            string DatagridString;
            object ComCodeInt;
            System.Windows.Forms.DataGridViewRow PandLVerticalTblDataGridViewRow;
            string DatagridString1;
            object ComCodeInt1;
            System.Windows.Forms.DataGridViewRow PandLVerticalTblDataGridViewRow1;
            System.Collections.IEnumerator LedgerHeadTblDataGridViewEnumerator1 = null;
            System.Windows.Forms.DataGridViewRow LedgerHeadTblDataGridViewRow1;
            string StrVal;
            string strname;
            string macStr;
            string dbaStr;
            string GetString;
            string StriP;
            System.Collections.IEnumerator LedgerHeadTblDataGridViewEnumerator2 = null;
            System.Windows.Forms.DataGridViewRow LedgerHeadTblDataGridViewRow2;
            string StrVal1;
            string strname1;
            string macStr1;
            string dbaStr1;
            string GetString1;
            string StriP1;
            System.Collections.IEnumerator LedgerHeadTblDataGridViewEnumerator3 = null;
            System.Windows.Forms.DataGridViewRow LedgerHeadTblDataGridViewRow3;
            string StrVal2;
            string strname2;
            string macStr2;
            string dbaStr2;
            string GetString2;
            string StriP2;
            System.Collections.IEnumerator LedgerHeadTblDataGridViewEnumerator4 = null;
            System.Windows.Forms.DataGridViewRow LedgerHeadTblDataGridViewRow4;
            string StrVal3;
            string strname3;
            string macStr3;
            string dbaStr3;
            string GetString3;
            string StriP3;
            System.Windows.Forms.TreeNode CNode1;
            var ChildList1 = new System.Collections.Generic.List<string>();
            double OpSum1;
            System.Collections.IEnumerator LedgerHeadTblDataGridViewEnumerator5 = null;
            if (PLRadio.Checked) {
                if (!SummaryChk.Checked) {
                    TextBox1.Text = "";
                    TextBox2.Text = "";
                    TextBox3.Text = "";
                    TextBox4.Text = "";
                    CNode = e.Node;
                    for (; (CNode != null); CNode = CNode.Parent) {
                        ChildList.Insert(0, CNode.Text);
                    }
                    if ((ChildList.Count > 0)) {
                        TextBox1.Text = ChildList[0];
                    }
                    if ((ChildList.Count > 1)) {
                        TextBox2.Text = ChildList[1];
                    }
                    if ((ChildList.Count > 2)) {
                        TextBox3.Text = ChildList[2];
                    }
                    if ((ChildList.Count > 3)) {
                        TextBox4.Text = ChildList[3];
                    }
                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                        LedgerHeadTblBindingSource.Filter = ("LED_TITTLE = \'" 
                                    + (TextBox1.Text.Replace("'", "''") + "\'"));
                    }
                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                        LedgerHeadTblBindingSource.Filter = (("LED_TITTLE = \'" 
                                        + (TextBox1.Text.Replace("'", "''") + ("\'" + ("and LED_MAINGROUP =\'" + (TextBox2.Text.Replace("'", "''") + "\'"))))));
                    }
                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                        LedgerHeadTblBindingSource.Filter = (("LED_TITTLE = \'" 
                                        + (TextBox1.Text.Replace("'", "''") + ("\'" + ("and LED_MAINGROUP =\'" 
                                        + (TextBox2.Text.Replace("'", "''") + ("\'" + ("and LED_GROUP =\'" + (TextBox3.Text.Replace("'", "''") + "\'")))))))));
                        PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = System.Drawing.Color.White;
                        PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = System.Drawing.Color.Black;
                    }
                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox4.Text, "", false))) {
                        LedgerHeadTblBindingSource.Filter = (("LED_TITTLE = \'" 
                                        + (TextBox1.Text.Replace("'", "''") + ("\'" + ("and LED_MAINGROUP =\'" 
                                        + (TextBox2.Text.Replace("'", "''") + ("\'" + ("and LED_GROUP =\'" 
                                        + (TextBox3.Text.Replace("'", "''") + ("\'" + ("and LED_SUBGROUP =\'" + (TextBox4.Text.Replace("'", "''") + "\'"))))))))))));
                        PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = System.Drawing.Color.White;
                        PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = System.Drawing.Color.Black;
                    }
                    OpSum = 0;
                    try {
                        LedgerHeadTblDataGridViewEnumerator = LedgerHeadTblDataGridView.Rows.GetEnumerator();
                        for (; LedgerHeadTblDataGridViewEnumerator.MoveNext();) {
                            LedgerHeadTblDataGridViewRow = ((System.Windows.Forms.DataGridViewRow)(LedgerHeadTblDataGridViewEnumerator.Current));
                            if (((LedgerHeadTblDataGridViewRow.Cells[2].Value != null) 
                                        && !Microsoft.VisualBasic.Information.IsDBNull(LedgerHeadTblDataGridViewRow.Cells[2].Value))) {
                                OpSum = (OpSum + Microsoft.VisualBasic.Conversion.Val(LedgerHeadTblDataGridViewRow.Cells[2].Value));
                            }
                        }
                    }
                    finally {
                        if ((LedgerHeadTblDataGridViewEnumerator is System.IDisposable)) {
                            (LedgerHeadTblDataGridViewEnumerator as System.IDisposable).Dispose();
                        }
                    }
                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox1.Text, "EXPENSES", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "Direct Cost / Cost of Sales", false))) {
                        if (inclzerovaluechk.Checked) {
                            DatagridString = string.Format("{0:" 
                                        + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}", OpSum).Replace(",", "");
                            ComCodeInt = TreeView3.SelectedNode.Tag;
                            if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectGreaterEqual(Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateGet(ComCodeInt, null, "TypeCode", new object[0], null, null, null), 1, false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectLessEqual(Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateGet(ComCodeInt, null, "TypeCode", new object[0], null, null, null), 4, false))) {
                                PandLVerticalTBLBindingSource.AddNew();
                                PandLVerticalTblDataGridViewRow = PandLVerticalTBLDataGridView.CurrentRow;
                                if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                                    PandLVerticalTblDataGridViewRow.Cells[2].Value = (e.Node.Text + ("  [" + (DatagridString + "]")));
                                    PandLVerticalTblDataGridViewRow.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                    PandLVerticalTblDataGridViewRow.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                                }
                                if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                                    PandLVerticalTblDataGridViewRow.Cells[2].Value = ("     " + (e.Node.Text + ("  [" + (DatagridString + "]"))));
                                    PandLVerticalTblDataGridViewRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                                }
                                if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                                    PandLVerticalTblDataGridViewRow.Cells[2].Value = ("          " + (e.Node.Text + ("  [" + (DatagridString + "]"))));
                                    PandLVerticalTblDataGridViewRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                }
                                if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox4.Text, "", false))) {
                                    PandLVerticalTblDataGridViewRow.Cells[2].Value = ("               " + (e.Node.Text + ("  [" + (DatagridString + "]"))));
                                    PandLVerticalTblDataGridViewRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
                                }
                            }
                        } else {
                            if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(OpSum, 0, false) == true)) {
                                DatagridString1 = string.Format("{0:" 
                                            + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}", OpSum).Replace(",", "");
                                ComCodeInt1 = TreeView3.SelectedNode.Tag;
                                if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectGreaterEqual(Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateGet(ComCodeInt1, null, "TypeCode", new object[0], null, null, null), 1, false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectLessEqual(Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateGet(ComCodeInt1, null, "TypeCode", new object[0], null, null, null), 4, false))) {
                                    PandLVerticalTBLBindingSource.AddNew();
                                    PandLVerticalTblDataGridViewRow1 = PandLVerticalTBLDataGridView.CurrentRow;
                                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                                        PandLVerticalTblDataGridViewRow1.Cells[2].Value = (e.Node.Text + ("  [" + (DatagridString1 + "]")));
                                        PandLVerticalTblDataGridViewRow1.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                        PandLVerticalTblDataGridViewRow1.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                                    }
                                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                                        PandLVerticalTblDataGridViewRow1.Cells[2].Value = ("     " + (e.Node.Text + ("  [" + (DatagridString1 + "]"))));
                                        PandLVerticalTblDataGridViewRow1.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                                    }
                                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                                        PandLVerticalTblDataGridViewRow1.Cells[2].Value = ("          " + (e.Node.Text + ("  [" + (DatagridString1 + "]"))));
                                        PandLVerticalTblDataGridViewRow1.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                    }
                                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox4.Text, "", false))) {
                                        PandLVerticalTblDataGridViewRow1.Cells[2].Value = ("               " + (e.Node.Text + ("  [" + (DatagridString1 + "]"))));
                                        PandLVerticalTblDataGridViewRow1.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
                                    }
                                }
                            }
                        }
                        if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                            try {
                                LedgerHeadTblDataGridViewEnumerator1 = LedgerHeadTblDataGridView.Rows.GetEnumerator();
                                for (; LedgerHeadTblDataGridViewEnumerator1.MoveNext();) {
                                    LedgerHeadTblDataGridViewRow1 = ((System.Windows.Forms.DataGridViewRow)(LedgerHeadTblDataGridViewEnumerator1.Current));
                                    if (Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(Microsoft.VisualBasic.CompilerServices.Operators.AndObject(Microsoft.VisualBasic.CompilerServices.Operators.AndObject(Microsoft.VisualBasic.CompilerServices.Operators.AndObject(Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectNotEqual(LedgerHeadTblDataGridViewRow1.Cells[7].Value, "", false), Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectEqual(LedgerHeadTblDataGridViewRow1.Cells[8].Value, "", false)), Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectEqual(LedgerHeadTblDataGridViewRow1.Cells[9].Value, "", false)), Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectEqual(LedgerHeadTblDataGridViewRow1.Cells[10].Value, "", false)))) {
                                        StrVal = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(LedgerHeadTblDataGridViewRow1.Cells[2].Value);
                                        strname = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(LedgerHeadTblDataGridViewRow1.Cells[2].Value);
                                        macStr = Microsoft.VisualBasic.Strings.Left(StrVal, 1);
                                        if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(macStr, "-", false) == true)) {
                                            dbaStr = strname;
                                            GetString = Microsoft.VisualBasic.Strings.Replace(dbaStr, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                            strname = GetString;
                                        }
                                        if (inclzerovaluechk.Checked) {
                                            PandLVerticalTBLBindingSource.AddNew();
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = ("                     " + LedgerHeadTblDataGridViewRow1.Cells[0].Value);
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = LedgerHeadTblDataGridViewRow1.Cells[0].Value;
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                            if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox1.Text, "EXPENSES", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "Direct Cost / Cost of Sales", false))) {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridViewRow1.Cells[1].Value;
                                                if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(macStr, "-", false) == true)) {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = strname;
                                                } else {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = strname;
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                                }
                                            }
                                        } else {
                                            if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridViewRow1.Cells[2].Value, "0", false) == true)) {
                                                PandLVerticalTBLBindingSource.AddNew();
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = ("                     " + LedgerHeadTblDataGridViewRow1.Cells[0].Value);
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = LedgerHeadTblDataGridViewRow1.Cells[0].Value;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                                if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox1.Text, "EXPENSES", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "Direct Cost / Cost of Sales", false))) {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridViewRow1.Cells[1].Value;
                                                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(macStr, "-", false) == true)) {
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = strname;
                                                    } else {
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = strname;
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                                    }
                                                }
                                            }
                                        }
                                    }
                                }
                            }
                            finally {
                                if ((LedgerHeadTblDataGridViewEnumerator1 is System.IDisposable)) {
                                    (LedgerHeadTblDataGridViewEnumerator1 as System.IDisposable).Dispose();
                                }
                            }
                        }
                        if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                            try {
                                LedgerHeadTblDataGridViewEnumerator2 = LedgerHeadTblDataGridView.Rows.GetEnumerator();
                                for (; LedgerHeadTblDataGridViewEnumerator2.MoveNext();) {
                                    LedgerHeadTblDataGridViewRow2 = ((System.Windows.Forms.DataGridViewRow)(LedgerHeadTblDataGridViewEnumerator2.Current));
                                    if (Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(Microsoft.VisualBasic.CompilerServices.Operators.AndObject(Microsoft.VisualBasic.CompilerServices.Operators.AndObject(Microsoft.VisualBasic.CompilerServices.Operators.AndObject(Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectNotEqual(LedgerHeadTblDataGridViewRow2.Cells[7].Value, "", false), Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectNotEqual(LedgerHeadTblDataGridViewRow2.Cells[8].Value, "", false)), Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectEqual(LedgerHeadTblDataGridViewRow2.Cells[9].Value, "", false)), Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectEqual(LedgerHeadTblDataGridViewRow2.Cells[10].Value, "", false)))) {
                                        StrVal1 = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(LedgerHeadTblDataGridViewRow2.Cells[2].Value);
                                        strname1 = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(LedgerHeadTblDataGridViewRow2.Cells[2].Value);
                                        macStr1 = Microsoft.VisualBasic.Strings.Left(StrVal1, 1);
                                        if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(macStr1, "-", false) == true)) {
                                            dbaStr1 = strname1;
                                            GetString1 = Microsoft.VisualBasic.Strings.Replace(dbaStr1, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                            strname1 = GetString1;
                                        }
                                        if (inclzerovaluechk.Checked) {
                                            PandLVerticalTBLBindingSource.AddNew();
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = ("                     " + LedgerHeadTblDataGridViewRow2.Cells[0].Value);
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = LedgerHeadTblDataGridViewRow2.Cells[0].Value;
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                            if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox1.Text, "EXPENSES", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "Direct Cost / Cost of Sales", false))) {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridViewRow2.Cells[1].Value;
                                                if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(macStr1, "-", false) == true)) {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = strname1;
                                                } else {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = strname1;
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                                }
                                            }
                                        } else {
                                            if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridViewRow2.Cells[2].Value, "0", false) == true)) {
                                                PandLVerticalTBLBindingSource.AddNew();
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = ("                     " + LedgerHeadTblDataGridViewRow2.Cells[0].Value);
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = LedgerHeadTblDataGridViewRow2.Cells[0].Value;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                                if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox1.Text, "EXPENSES", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "Direct Cost / Cost of Sales", false))) {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridViewRow2.Cells[1].Value;
                                                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(macStr1, "-", false) == true)) {
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = strname1;
                                                    } else {
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = strname1;
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                                    }
                                                }
                                            }
                                        }
                                    }
                                }
                            }
                            finally {
                                if ((LedgerHeadTblDataGridViewEnumerator2 is System.IDisposable)) {
                                    (LedgerHeadTblDataGridViewEnumerator2 as System.IDisposable).Dispose();
                                }
                            }
                        }
                        if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                            try {
                                LedgerHeadTblDataGridViewEnumerator3 = LedgerHeadTblDataGridView.Rows.GetEnumerator();
                                for (; LedgerHeadTblDataGridViewEnumerator3.MoveNext();) {
                                    LedgerHeadTblDataGridViewRow3 = ((System.Windows.Forms.DataGridViewRow)(LedgerHeadTblDataGridViewEnumerator3.Current));
                                    if (Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(Microsoft.VisualBasic.CompilerServices.Operators.AndObject(Microsoft.VisualBasic.CompilerServices.Operators.AndObject(Microsoft.VisualBasic.CompilerServices.Operators.AndObject(Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectNotEqual(LedgerHeadTblDataGridViewRow3.Cells[7].Value, "", false), Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectNotEqual(LedgerHeadTblDataGridViewRow3.Cells[8].Value, "", false)), Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectNotEqual(LedgerHeadTblDataGridViewRow3.Cells[9].Value, "", false)), Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectEqual(LedgerHeadTblDataGridViewRow3.Cells[10].Value, "", false)))) {
                                        StrVal2 = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(LedgerHeadTblDataGridViewRow3.Cells[2].Value);
                                        strname2 = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(LedgerHeadTblDataGridViewRow3.Cells[2].Value);
                                        macStr2 = Microsoft.VisualBasic.Strings.Left(StrVal2, 1);
                                        if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(macStr2, "-", false) == true)) {
                                            dbaStr2 = strname2;
                                            GetString2 = Microsoft.VisualBasic.Strings.Replace(dbaStr2, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                            strname2 = GetString2;
                                        }
                                        if (inclzerovaluechk.Checked) {
                                            PandLVerticalTBLBindingSource.AddNew();
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = ("                     " + LedgerHeadTblDataGridViewRow3.Cells[0].Value);
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = LedgerHeadTblDataGridViewRow3.Cells[0].Value;
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                            if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox1.Text, "EXPENSES", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "Direct Cost / Cost of Sales", false))) {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridViewRow3.Cells[1].Value;
                                                if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(macStr2, "-", false) == true)) {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = strname2;
                                                } else {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = strname2;
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                                }
                                            }
                                        } else {
                                            if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridViewRow3.Cells[2].Value, "0", false) == true)) {
                                                PandLVerticalTBLBindingSource.AddNew();
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = ("                     " + LedgerHeadTblDataGridViewRow3.Cells[0].Value);
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = LedgerHeadTblDataGridViewRow3.Cells[0].Value;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                                if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox1.Text, "EXPENSES", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "Direct Cost / Cost of Sales", false))) {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridViewRow3.Cells[1].Value;
                                                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(macStr2, "-", false) == true)) {
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = strname2;
                                                    } else {
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = strname2;
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                                    }
                                                }
                                            }
                                        }
                                    }
                                }
                            }
                            finally {
                                if ((LedgerHeadTblDataGridViewEnumerator3 is System.IDisposable)) {
                                    (LedgerHeadTblDataGridViewEnumerator3 as System.IDisposable).Dispose();
                                }
                            }
                        }
                        if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox4.Text, "", false))) {
                            try {
                                LedgerHeadTblDataGridViewEnumerator4 = LedgerHeadTblDataGridView.Rows.GetEnumerator();
                                for (; LedgerHeadTblDataGridViewEnumerator4.MoveNext();) {
                                    LedgerHeadTblDataGridViewRow4 = ((System.Windows.Forms.DataGridViewRow)(LedgerHeadTblDataGridViewEnumerator4.Current));
                                    if (Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(Microsoft.VisualBasic.CompilerServices.Operators.AndObject(Microsoft.VisualBasic.CompilerServices.Operators.AndObject(Microsoft.VisualBasic.CompilerServices.Operators.AndObject(Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectNotEqual(LedgerHeadTblDataGridViewRow4.Cells[7].Value, "", false), Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectNotEqual(LedgerHeadTblDataGridViewRow4.Cells[8].Value, "", false)), Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectNotEqual(LedgerHeadTblDataGridViewRow4.Cells[9].Value, "", false)), Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectNotEqual(LedgerHeadTblDataGridViewRow4.Cells[10].Value, "", false)))) {
                                        StrVal3 = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(LedgerHeadTblDataGridViewRow4.Cells[2].Value);
                                        strname3 = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(LedgerHeadTblDataGridViewRow4.Cells[2].Value);
                                        macStr3 = Microsoft.VisualBasic.Strings.Left(StrVal3, 1);
                                        if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(macStr3, "-", false) == true)) {
                                            dbaStr3 = strname3;
                                            GetString3 = Microsoft.VisualBasic.Strings.Replace(dbaStr3, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                            strname3 = GetString3;
                                        }
                                        if (inclzerovaluechk.Checked) {
                                            PandLVerticalTBLBindingSource.AddNew();
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = ("                     " + LedgerHeadTblDataGridViewRow4.Cells[0].Value);
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = LedgerHeadTblDataGridViewRow4.Cells[0].Value;
                                            PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                            if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox1.Text, "EXPENSES", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "Direct Cost / Cost of Sales", false))) {
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridViewRow4.Cells[1].Value;
                                                if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(macStr3, "-", false) == true)) {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = strname3;
                                                } else {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = strname3;
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                                }
                                            }
                                        } else {
                                            if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridViewRow4.Cells[2].Value, "0", false) == true)) {
                                                PandLVerticalTBLBindingSource.AddNew();
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = ("                     " + LedgerHeadTblDataGridViewRow4.Cells[0].Value);
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[8].Value = LedgerHeadTblDataGridViewRow4.Cells[0].Value;
                                                PandLVerticalTBLDataGridView.CurrentRow.Cells[9].Value = TextBox1.Text;
                                                if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox1.Text, "EXPENSES", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "Direct Cost / Cost of Sales", false))) {
                                                    PandLVerticalTBLDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridViewRow4.Cells[1].Value;
                                                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(macStr3, "-", false) == true)) {
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = "0";
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = strname3;
                                                    } else {
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = strname3;
                                                        PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = "0";
                                                    }
                                                }
                                            }
                                        }
                                    }
                                }
                            }
                            finally {
                                if ((LedgerHeadTblDataGridViewEnumerator4 is System.IDisposable)) {
                                    (LedgerHeadTblDataGridViewEnumerator4 as System.IDisposable).Dispose();
                                }
                            }
                        }
                    }
                } else {
                    TextBox1.Text = "";
                    TextBox2.Text = "";
                    TextBox3.Text = "";
                    TextBox4.Text = "";
                    CNode1 = e.Node;
                    for (; (CNode1 != null); CNode1 = CNode1.Parent) {
                        ChildList1.Insert(0, CNode1.Text);
                    }
                    if ((ChildList1.Count > 0)) {
                        TextBox1.Text = ChildList1[0];
                    }
                    if ((ChildList1.Count > 1)) {
                        TextBox2.Text = ChildList1[1];
                    }
                    if ((ChildList1.Count > 2)) {
                        TextBox3.Text = ChildList1[2];
                    }
                    if ((ChildList1.Count > 3)) {
                        TextBox4.Text = ChildList1[3];
                    }
                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                        LedgerHeadTblBindingSource.Filter = ("LED_TITTLE = \'" 
                                    + (TextBox1.Text.Replace("'", "''") + "\'"));
                    }
                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                        LedgerHeadTblBindingSource.Filter = (("LED_TITTLE = \'" 
                                        + (TextBox1.Text.Replace("'", "''") + ("\'" + ("and LED_MAINGROUP =\'" + (TextBox2.Text.Replace("'", "''") + "\'"))))));
                    }
                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false))) {
                        LedgerHeadTblBindingSource.Filter = (("LED_TITTLE = \'" 
                                        + (TextBox1.Text.Replace("'", "''") + ("\'" + ("and LED_MAINGROUP =\'" 
                                        + (TextBox2.Text.Replace("'", "''") + ("\'" + ("and LED_GROUP =\'" + (TextBox3.Text.Replace("'", "''") + "\'")))))))));
                        PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = System.Drawing.Color.White;
                        PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = System.Drawing.Color.Black;
                    }
                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox4.Text, "", false))) {
                        LedgerHeadTblBindingSource.Filter = (("LED_TITTLE = \'" 
                                        + (TextBox1.Text.Replace("'", "''") + ("\'" + ("and LED_MAINGROUP =\'" 
                                        + (TextBox2.Text.Replace("'", "''") + ("\'" + ("and LED_GROUP =\'" 
                                        + (TextBox3.Text.Replace("'", "''") + ("\'" + ("and LED_SUBGROUP =\'" + (TextBox4.Text.Replace("'", "''") + "\'"))))))))))));
                        PandLVerticalTBLDataGridView.DefaultCellStyle.BackColor = System.Drawing.Color.White;
                        PandLVerticalTBLDataGridView.DefaultCellStyle.ForeColor = System.Drawing.Color.Black;
                    }
                    OpSum1 = 0;
                    try {
                        LedgerHeadTblDataGridViewEnumerator5 = LedgerHeadTblDataGridView.Rows.GetEnumerator();
                        for (; LedgerHeadTblDataGridViewEnumerator5.MoveNext();) {
                            System.Windows.Forms.DataGridViewRow LedgerHeadTblDataGridViewRow5 = ((System.Windows.Forms.DataGridViewRow)(LedgerHeadTblDataGridViewEnumerator5.Current));
                            if (((LedgerHeadTblDataGridViewRow5.Cells[2].Value != null) 
                                        && !Microsoft.VisualBasic.Information.IsDBNull(LedgerHeadTblDataGridViewRow5.Cells[2].Value))) {
                                OpSum1 = (OpSum1 + Microsoft.VisualBasic.Conversion.Val(LedgerHeadTblDataGridViewRow5.Cells[2].Value));
                            }
                        }
                    }
                    finally {
                        if ((LedgerHeadTblDataGridViewEnumerator5 is System.IDisposable)) {
                            (LedgerHeadTblDataGridViewEnumerator5 as System.IDisposable).Dispose();
                        }
                    }
                    if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox1.Text, "EXPENSES", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "Direct Cost / Cost of Sales", false))) {
                        if (inclzerovaluechk.Checked) {
                            DatagridString = string.Format("{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}", OpSum1).Replace(",", "");
                            ComCodeInt = TreeView3.SelectedNode.Tag;
                            if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectGreaterEqual(Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateGet(ComCodeInt, null, "TypeCode", new object[0], null, null, null), 1, false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectLessEqual(Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateGet(ComCodeInt, null, "TypeCode", new object[0], null, null, null), 4, false)) {
                                PandLVerticalTBLBindingSource.AddNew();
                                PandLVerticalTblDataGridViewRow = PandLVerticalTBLDataGridView.CurrentRow;
                                if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false)) {
                                    PandLVerticalTblDataGridViewRow.Cells[2].Value = e.Node.Text + "  [" + DatagridString + "]";
                                    PandLVerticalTblDataGridViewRow.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                    PandLVerticalTblDataGridViewRow.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                                }
                                if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false)) {
                                    PandLVerticalTblDataGridViewRow.Cells[2].Value = "     " + e.Node.Text + "  [" + DatagridString + "]";
                                    PandLVerticalTblDataGridViewRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                                }
                                if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false)) {
                                    StrVal3 = DatagridString;
                                    strname3 = DatagridString;
                                    macStr3 = Microsoft.VisualBasic.Strings.Left(StrVal3, 1);
                                    if (macStr3 == "-") {
                                        dbaStr3 = strname3;
                                        GetString3 = Microsoft.VisualBasic.Strings.Replace(dbaStr3, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                        strname3 = GetString3;
                                    }
                                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox1.Text, "EXPENSES", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "Direct Cost / Cost of Sales", false)) {
                                        PandLVerticalTblDataGridViewRow.Cells[2].Value = "          " + e.Node.Text;
                                        if (macStr3 == "-") {
                                            PandLVerticalTblDataGridViewRow.Cells[6].Value = "0";
                                            PandLVerticalTblDataGridViewRow.Cells[7].Value = strname3;
                                        } else {
                                            PandLVerticalTblDataGridViewRow.Cells[6].Value = strname3;
                                            PandLVerticalTblDataGridViewRow.Cells[7].Value = "0";
                                        }
                                        PandLVerticalTblDataGridViewRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                    }
                                }
                                if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox4.Text, "", false)) {
                                    PandLVerticalTblDataGridViewRow.Cells[2].Value = "               " + e.Node.Text + "  [" + DatagridString + "]";
                                    PandLVerticalTblDataGridViewRow.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
                                }
                            }
                        } else {
                            if ((Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(OpSum1, 0, false) == true)) {
                                DatagridString1 = string.Format("{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}", OpSum1).Replace(",", "");
                                ComCodeInt1 = TreeView3.SelectedNode.Tag;
                                if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectGreaterEqual(Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateGet(ComCodeInt1, null, "TypeCode", new object[0], null, null, null), 1, false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectLessEqual(Microsoft.VisualBasic.CompilerServices.NewLateBinding.LateGet(ComCodeInt1, null, "TypeCode", new object[0], null, null, null), 4, false)) {
                                    PandLVerticalTBLBindingSource.AddNew();
                                    PandLVerticalTblDataGridViewRow1 = PandLVerticalTBLDataGridView.CurrentRow;
                                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false)) {
                                        PandLVerticalTblDataGridViewRow1.Cells[2].Value = e.Node.Text + "  [" + DatagridString1 + "]";
                                        PandLVerticalTblDataGridViewRow1.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
                                        PandLVerticalTblDataGridViewRow1.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
                                    }
                                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false)) {
                                        PandLVerticalTblDataGridViewRow1.Cells[2].Value = "     " + e.Node.Text + "  [" + DatagridString1 + "]";
                                        PandLVerticalTblDataGridViewRow1.DefaultCellStyle.ForeColor = System.Drawing.Color.Red;
                                    }
                                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox4.Text, "", false)) {
                                        StrVal = DatagridString1;
                                        strname = DatagridString1;
                                        macStr = Microsoft.VisualBasic.Strings.Left(StrVal, 1);
                                        if (macStr == "-") {
                                            dbaStr = strname;
                                            GetString = Microsoft.VisualBasic.Strings.Replace(dbaStr, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                                            strname = GetString;
                                        }
                                        if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox1.Text, "EXPENSES", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(TextBox2.Text, "Direct Cost / Cost of Sales", false)) {
                                            PandLVerticalTblDataGridViewRow1.Cells[2].Value = "          " + e.Node.Text;
                                            if (macStr == "-") {
                                                PandLVerticalTblDataGridViewRow1.Cells[6].Value = "0";
                                                PandLVerticalTblDataGridViewRow1.Cells[7].Value = strname;
                                            } else {
                                                PandLVerticalTblDataGridViewRow1.Cells[6].Value = strname;
                                                PandLVerticalTblDataGridViewRow1.Cells[7].Value = "0";
                                            }
                                            PandLVerticalTblDataGridViewRow1.DefaultCellStyle.ForeColor = System.Drawing.Color.Blue;
                                        }
                                    }
                                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox1.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox2.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox3.Text, "", false) && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectNotEqual(TextBox4.Text, "", false)) {
                                        PandLVerticalTblDataGridViewRow1.Cells[2].Value = "               " + e.Node.Text + "  [" + DatagridString1 + "]";
                                        PandLVerticalTblDataGridViewRow1.DefaultCellStyle.ForeColor = System.Drawing.Color.Indigo;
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
