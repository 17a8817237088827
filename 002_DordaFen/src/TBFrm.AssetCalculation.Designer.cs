using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Data.SqlClient;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class TBFrm : System.Windows.Forms.Form
    {

        private void AssetCalc_Click(object sender, EventArgs e)
        {
            if (CarryChk.Checked == true)
            {
                LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Assets'";
                AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Assets'";

                {
                    string want = Conversions.ToString(0);
                    var loopTo = checked(LedgerHeadTblDataGridView.RowCount - 1);
                    for (int I = 0; I <= loopTo; I++)
                        want = Conversions.ToString(Operators.AddObject(want, LedgerHeadTblDataGridView.Rows[I].Cells[2].Value));
                    TotalAsset.Text = want;
                }
                {
                    string want = Conversions.ToString(0);
                    var loopTo1 = checked(LedgerHeadTblDataGridView.RowCount - 1);
                    for (int I = 0; I <= loopTo1; I++)
                        want = Conversions.ToString(Operators.AddObject(want, LedgerHeadTblDataGridView.Rows[I].Cells[10].Value));
                    totalassetpreviousbal.Text = want;
                }
                string str = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                TotalAsset.Text = string.Format(str, Conversions.ToDouble(TotalAsset.Text));
                TotalAsset.Text = TotalAsset.Text.Replace(",", "");
                totalassetpreviousbal.Text = string.Format(str, Conversions.ToDouble(totalassetpreviousbal.Text));
                totalassetpreviousbal.Text = totalassetpreviousbal.Text.Replace(",", "");
                string TOTALASSE = Conversions.ToString(Conversion.Val(TotalAsset.Text) + Conversion.Val(totalassetpreviousbal.Text));
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "ASSETS  [" + TOTALASSE + "]";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int xx = checked(AccountGroupHeadDataGridView.RowCount + 1);
                AccountGroupHeadBindingSource.MoveFirst();
                int loopTo2 = Conversions.ToInteger(xx);
                for (int X = 1; X < loopTo2; X++)
                {
                    LedgerHeadTblBindingSource.Filter = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject("LedLedgerType = '", AccountGroupHeadDataGridView.CurrentRow.Cells[0].Value), "'"));
                    {
                        string want = Conversions.ToString(0);
                        var loopTo3 = checked(LedgerHeadTblDataGridView.RowCount - 1);
                        for (int I = 0; I <= loopTo3; I++)
                            want = Conversions.ToString(Operators.AddObject(want, LedgerHeadTblDataGridView.Rows[I].Cells[2].Value));
                        tempanswer.Text = want;
                    }
                    {
                        string want = Conversions.ToString(0);
                        var loopTo4 = checked(LedgerHeadTblDataGridView.RowCount - 1);
                        for (int I = 0; I <= loopTo4; I++)
                            want = Conversions.ToString(Operators.AddObject(want, LedgerHeadTblDataGridView.Rows[I].Cells[10].Value));
                        Tempanswer2.Text = want;
                    }
                    string str1 = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                    tempanswer.Text = string.Format(str1, Conversions.ToDouble(tempanswer.Text));
                    tempanswer.Text = tempanswer.Text.Replace(",", "");
                    Tempanswer2.Text = string.Format(str1, Conversions.ToDouble(Tempanswer2.Text));
                    Tempanswer2.Text = Tempanswer2.Text.Replace(",", "");
                    string TEMPANS = Conversions.ToString(Conversion.Val(tempanswer.Text) + Conversion.Val(Tempanswer2.Text));
                    if (CheckBox1.Checked == true)

                    {
                        AccTBtblBindingSource.AddNew();
                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject(Operators.AddObject(Operators.AddObject(Operators.AddObject("      ", AccountGroupHeadDataGridView.CurrentRow.Cells[0].Value), "  ["), TEMPANS), "]");
                    }

                    else if (Conversion.Val(tempanswer.Text) != 0d || Conversion.Val(Tempanswer2.Text) != 0d)

                    {
                        AccTBtblBindingSource.AddNew();
                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject(Operators.AddObject(Operators.AddObject(Operators.AddObject("      ", AccountGroupHeadDataGridView.CurrentRow.Cells[0].Value), "  ["), TEMPANS), "]");
                    }
                    int yy = checked(LedgerHeadTblDataGridView.RowCount + 1);
                    LedgerHeadTblBindingSource.MoveFirst();
                    int loopTo5 = Conversions.ToInteger(yy);
                    for (int Y = 1; Y < loopTo5; Y++)
                    {
                        string LEDNUM = Conversions.ToString(Conversion.Val(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value) + Conversion.Val(LedgerHeadTblDataGridView.CurrentRow.Cells[10].Value));
                        string LEDN = Conversions.ToString(Conversion.Val(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value) + Conversion.Val(LedgerHeadTblDataGridView.CurrentRow.Cells[10].Value));
                        string H = Strings.Left(LEDNUM, 1);
                        if (Operators.CompareString(H, "-", false) == 0)
                        {
                            string argExpression = LEDN;
                            string argFind = "-";
                            string argReplace = "";
                            int argStart = 1;
                            int argCount = -1;
                            CompareMethod argCompare = CompareMethod.Binary;
                            string argExpression1 = Strings.Replace(argExpression, argFind, argReplace, argStart, argCount, argCompare);
                            LEDN = argExpression1;
                        }
                        string LE = Conversions.ToString(Conversion.Val(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value) + Conversion.Val(LedgerHeadTblDataGridView.CurrentRow.Cells[10].Value));
                        if (Operators.CompareString(LE, "0", false) != 0)
                        {
                            if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value, "Inventory", false))
                            {
                                AccTBtblBindingSource.AddNew();
                                AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("            ", LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                                AccTBtblDataGridView.CurrentRow.Cells[8].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[10].Value;
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value;
                                if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false))
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
                                    if (Operators.CompareString(H, "-", false) == 0)
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                        AccTBtblDataGridView.CurrentRow.Cells[7].Value = LEDN;
                                    }
                                    else
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[6].Value = LEDN;
                                        AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                    }
                                }
                                if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false))
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
                                    if (Operators.CompareString(H, "-", false) == 0)
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                        AccTBtblDataGridView.CurrentRow.Cells[7].Value = LEDN;
                                    }
                                    else
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[6].Value = LEDN;
                                        AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                    }
                                }
                            }
                        }
                        LedgerHeadTblBindingSource.MoveNext();
                    }
                    AccountGroupHeadBindingSource.MoveNext();
                }
                AccountGroupHeadBindingSource.MoveFirst();
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
            }
            else
            {
                LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Assets'";
                AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Assets'";

                {
                    string want = Conversions.ToString(0);
                    var loopTo6 = checked(LedgerHeadTblDataGridView.RowCount - 1);
                    for (int I = 0; I <= loopTo6; I++)
                        want = Conversions.ToString(Operators.AddObject(want, LedgerHeadTblDataGridView.Rows[I].Cells[2].Value));
                    TotalAsset.Text = want;
                }
                string str = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                TotalAsset.Text = string.Format(str, Conversions.ToDouble(TotalAsset.Text));
                TotalAsset.Text = TotalAsset.Text.Replace(",", "");
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "ASSETS  [" + TotalAsset.Text + "]";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int X1 = checked(AccountGroupHeadDataGridView.RowCount + 1);
                AccountGroupHeadBindingSource.MoveFirst();
                int loopTo7 = Conversions.ToInteger(X1);
                for (int X = 1; X < loopTo7; X++)
                {
                    LedgerHeadTblBindingSource.Filter = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject("LedLedgerType = '", AccountGroupHeadDataGridView.CurrentRow.Cells[0].Value), "'"));
                    {
                        string want = Conversions.ToString(0);
                        var loopTo8 = checked(LedgerHeadTblDataGridView.RowCount - 1);
                        for (int I = 0; I <= loopTo8; I++)
                            want = Conversions.ToString(Operators.AddObject(want, LedgerHeadTblDataGridView.Rows[I].Cells[2].Value));
                        tempanswer.Text = want;
                    }

                    string str1 = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                    tempanswer.Text = string.Format(str1, Conversions.ToDouble(tempanswer.Text));
                    tempanswer.Text = tempanswer.Text.Replace(",", "");
                    if (CheckBox1.Checked == true)

                    {
                        AccTBtblBindingSource.AddNew();
                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject(Operators.AddObject(Operators.AddObject(Operators.AddObject("      ", AccountGroupHeadDataGridView.CurrentRow.Cells[0].Value), "  ["), tempanswer.Text), "]");
                    }

                    else if (Conversion.Val(tempanswer.Text) != 0d)

                    {
                        AccTBtblBindingSource.AddNew();
                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject(Operators.AddObject(Operators.AddObject(Operators.AddObject("      ", AccountGroupHeadDataGridView.CurrentRow.Cells[0].Value), "  ["), tempanswer.Text), "]");
                    }
                    int Y = checked(LedgerHeadTblDataGridView.RowCount + 1);
                    LedgerHeadTblBindingSource.MoveFirst();
                    int loopTo10 = Conversions.ToInteger(Y);
                    for (int Y1 = 1; Y1 < loopTo10; Y1++)
                    {
                        string LEDNUM = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string LEDN = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string H = Strings.Left(LEDNUM, 1);
                        if (Operators.CompareString(H, "-", false) == 0)
                        {
                            string argExpression1 = LEDN;
                            string argFind1 = "-";
                            string argReplace = "";
                            int argStart = 1;
                            int argCount = -1;
                            CompareMethod argCompare = CompareMethod.Binary;
                            string argExpression = Strings.Replace(argExpression1, argFind1, argReplace, argStart, argCount, argCompare);
                            LEDN = argExpression;
                        }
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value, "Inventory", false))
                            {
                                AccTBtblBindingSource.AddNew();
                                AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("            ", LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                                AccTBtblDataGridView.CurrentRow.Cells[8].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
                                if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false))
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
                                    if (Operators.CompareString(H, "-", false) == 0)
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                        AccTBtblDataGridView.CurrentRow.Cells[7].Value = LEDN;
                                    }
                                    else
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[6].Value = LEDN;
                                        AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                    }
                                }
                                if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false))
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
                                    if (Operators.CompareString(H, "-", false) == 0)
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
                                        AccTBtblDataGridView.CurrentRow.Cells[7].Value = LEDN;
                                    }
                                    else
                                    {
                                        AccTBtblDataGridView.CurrentRow.Cells[6].Value = LEDN;
                                        AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
                                    }
                                }
                            }
                        }
                        LedgerHeadTblBindingSource.MoveNext();
                    }
                    AccountGroupHeadBindingSource.MoveNext();
                }
                AccountGroupHeadBindingSource.MoveFirst();
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
            }
            liabiliticalc_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

    }
}
