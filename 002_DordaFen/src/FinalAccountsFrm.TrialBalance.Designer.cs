using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Drawing;
using System.Windows.Forms;

namespace DordaFen
{
	public partial class FinalAccountsFrm : System.Windows.Forms.Form
	{
		private void TBBtn_Click(object sender, EventArgs e)
		{
			ProjectData.ClearProjectError();
			int I;
			int J;
			int M, N1;
			int P;
			int L, O, Q, K1;

			try {
				int loopTo = Conversions.ToInteger(AccTBtblDataGridView.Rows.Count - 2);
				for (I = 0; I <= loopTo; I++)
					AccTBtblDataGridView.Rows.RemoveAt(0);
				AccTBtblDataGridView.Columns[6].Visible = false;
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "OPENING";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				M = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(M); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Opening", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "ASSETS";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				N1 = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(N1); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Assets", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "LIABILITIES";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				P = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(P); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Liabilities", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "CAPITAL";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				J = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(J); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Capital", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "DIRECT EXPENSES";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				L = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(L); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Direct Expenses", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "INDIRECT EXPENSES";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				O = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(O); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Indirect Expenses", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "DIRECT INCOME";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				Q = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(Q); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Direct Income", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "INDIRECT INCOME";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				K1 = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(K1); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Indirect Income", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				string strDrAmt = Conversions.ToString(0);
				int loopTo1 = AccTBtblDataGridView.RowCount - 1;
				for (var i = 0; i <= loopTo1; i++)
					strDrAmt = Conversions.ToString(Operators.AddObject(strDrAmt, AccTBtblDataGridView.Rows[i].Cells[4].Value));
				var strPLDrTotAmt = strDrAmt;

				string strCrAmt = Conversions.ToString(0);
				int loopTo2 = AccTBtblDataGridView.RowCount - 1;
				for (var i = 0; i <= loopTo2; i++)
					strCrAmt = Conversions.ToString(Operators.AddObject(strCrAmt, AccTBtblDataGridView.Rows[i].Cells[5].Value));
				var strPLCrTotAmt = strCrAmt;

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "TOTAL";
				AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(strPLDrTotAmt);
				AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(strPLCrTotAmt);
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;

				LedgerHeadTblBindingSource.MoveFirst();
				ViewReport.Enabled = true;
				Cursor = Cursors.Default;
			} catch (Exception exc) {
				ProjectData.SetProjectError(exc);
				int loopTo5 = Conversions.ToInteger(AccTBtblDataGridView.Rows.Count - 2);
				for (I = 0; I <= loopTo5; I++)
					AccTBtblDataGridView.Rows.RemoveAt(0);
				AccTBtblDataGridView.Columns[6].Visible = false;
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "OPENING";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				M = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(M); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Opening", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "ASSETS";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				N1 = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(N1); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Assets", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "LIABILITIES";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				P = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(P); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Liabilities", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "CAPITAL";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				J = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(J); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Capital", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "DIRECT EXPENSES";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				L = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(L); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Direct Expenses", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "INDIRECT EXPENSES";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				O = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(O); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Indirect Expenses", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "DIRECT INCOME";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				Q = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(Q); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Direct Income", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "INDIRECT INCOME";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
				K1 = LedgerHeadTblDataGridView.RowCount + 1;
				LedgerHeadTblBindingSource.MoveFirst();
				for (I = 1; I < Conversion.Val(K1); I++) {
					if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Indirect Income", false)) {
						var EasyText = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						var EasyTextCheck = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ChkNeg = Strings.Left(EasyText, 1);
						if (Operators.CompareString(ChkNeg, "-", false) == 0) {
							EasyTextCheck = Strings.Replace(EasyTextCheck, "-", "", 1, -1, CompareMethod.Binary);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false)) {
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(ChkNeg, "-", false) == 0) {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = EasyTextCheck;
								} else {
									AccTBtblDataGridView.CurrentRow.Cells[4].Value = EasyTextCheck;
									AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
								}
							}
						}
					}
					LedgerHeadTblBindingSource.MoveNext();
				}

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				string strDrAmt = Conversions.ToString(0);
				int loopTo3 = AccTBtblDataGridView.RowCount - 1;
				for (var i = 0; i <= loopTo3; i++)
					strDrAmt = Conversions.ToString(Operators.AddObject(strDrAmt, AccTBtblDataGridView.Rows[i].Cells[4].Value));
				var strPLDrTotAmt = strDrAmt;

				string strCrAmt = Conversions.ToString(0);
				int loopTo4 = AccTBtblDataGridView.RowCount - 1;
				for (var i = 0; i <= loopTo4; i++)
					strCrAmt = Conversions.ToString(Operators.AddObject(strCrAmt, AccTBtblDataGridView.Rows[i].Cells[5].Value));
				var strPLCrTotAmt = strCrAmt;

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "TOTAL";
				AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(strPLDrTotAmt);
				AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(strPLCrTotAmt);
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;

				LedgerHeadTblBindingSource.MoveFirst();
				ViewReport.Enabled = true;
				Cursor = Cursors.Default;
				ProjectData.ClearProjectError();
			}
		}
	}
}
