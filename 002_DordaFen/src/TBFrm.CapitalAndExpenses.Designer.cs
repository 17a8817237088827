using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;


namespace DordaFen
{
	public partial class TBFrm : Form
	{

		private void capitalcalc_Click(object sender, System.EventArgs e)
		{
			if (CarryChk.Checked == true)
			{
				LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Capital'";
				AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Capital'";
				string sum = Conversions.ToString(0);
				int i = 0;
				while (i <= LedgerHeadTblDataGridView.RowCount - 1)
				{
					sum = Conversions.ToString(Operators.AddObject(sum, LedgerHeadTblDataGridView.Rows[i].Cells[2].Value));
					i += 1;
				}
				capitaltotal.Text = sum;

				string sumdb = Conversions.ToString(0);
				int i2 = 0;
				while (i2 <= LedgerHeadTblDataGridView.RowCount - 1)
				{
					sumdb = Conversions.ToString(Operators.AddObject(sumdb, LedgerHeadTblDataGridView.Rows[i2].Cells[10].Value));
					i2 += 1;
				}
				totalcapital2.Text = sumdb;

				string d = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				capitaltotal.Text = string.Format(d, Conversions.ToDouble(capitaltotal.Text));
				capitaltotal.Text = capitaltotal.Text.Replace(",", string.Empty);
				totalcapital2.Text = string.Format(d, Conversions.ToDouble(totalcapital2.Text));
				totalcapital2.Text = totalcapital2.Text.Replace(",", string.Empty);

				string anstot = Conversions.ToString(Conversion.Val(capitaltotal.Text) + Conversion.Val(totalcapital2.Text));

				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "CAPITAL  [" + anstot + "]";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.White;

				int n1 = Conversions.ToInteger(AccountGroupHeadDataGridView.RowCount + 1);
				AccountGroupHeadBindingSource.MoveFirst();
				var loopTo = Conversion.Val(n1);
				for (int i1 = 1; i1 < loopTo; i1++)
				{
					LedgerHeadTblBindingSource.Filter = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject("LedLedgerType = '", Conversions.ToString(AccountGroupHeadDataGridView.CurrentRow.Cells[0].Value).Replace("'", "''")), "'"));

					string sum1 = Conversions.ToString(0);
					int i3 = 0;
					while (i3 <= LedgerHeadTblDataGridView.RowCount - 1)
					{
						sum1 = Conversions.ToString(Operators.AddObject(sum1, LedgerHeadTblDataGridView.Rows[i3].Cells[2].Value));
						i3 += 1;
					}
					tempanswer.Text = sum1;

					string sumdb2 = Conversions.ToString(0);
					int i4 = 0;
					while (i4 <= LedgerHeadTblDataGridView.RowCount - 1)
					{
						sumdb2 = Conversions.ToString(Operators.AddObject(sumdb2, LedgerHeadTblDataGridView.Rows[i4].Cells[10].Value));
						i4 += 1;
					}
					Tempanswer2.Text = sumdb2;

					string dd = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
					tempanswer.Text = string.Format(dd, Conversions.ToDouble(tempanswer.Text));
					tempanswer.Text = tempanswer.Text.Replace(",", string.Empty);
					Tempanswer2.Text = string.Format(dd, Conversions.ToDouble(Tempanswer2.Text));
					Tempanswer2.Text = Tempanswer2.Text.Replace(",", string.Empty);

					string antot = Conversions.ToString(Conversion.Val(tempanswer.Text) + Conversion.Val(Tempanswer2.Text));

					if (CheckBox1.Checked == true)
					{
						AccTBtblBindingSource.AddNew();
						AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject(Operators.AddObject(Operators.AddObject(Operators.AddObject("      ", AccountGroupHeadDataGridView.CurrentRow.Cells[0].Value), "  ["), antot), "]");
					}
					else if (Conversion.Val(antot) != 0d)
					{
						AccTBtblBindingSource.AddNew();
						AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject(Operators.AddObject(Operators.AddObject(Operators.AddObject("      ", AccountGroupHeadDataGridView.CurrentRow.Cells[0].Value), "  ["), antot), "]");
					}
					int n2 = Conversions.ToInteger(LedgerHeadTblDataGridView.RowCount + 1);

					// Closing Bal FINDER

					LedgerHeadTblBindingSource.MoveFirst();
					var loopTo1 = Conversion.Val(n2);
					for (int i5 = 1; i5 < loopTo1; i5++)
					{
						string ans6 = Conversions.ToString(Conversion.Val(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value) + Conversion.Val(LedgerHeadTblDataGridView.CurrentRow.Cells[10].Value));

						string ans7 = Conversions.ToString(Conversion.Val(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value) + Conversion.Val(LedgerHeadTblDataGridView.CurrentRow.Cells[10].Value));
						string CurSign = Strings.Left(ans6, 1);
						if (Operators.CompareString(CurSign, "-", false) == 0)
						{
							ans7 = Strings.Replace(ans7, "-", "", 1, -1);
						}
						string finalans = Conversions.ToString(Conversion.Val(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value) + Conversion.Val(LedgerHeadTblDataGridView.CurrentRow.Cells[10].Value));
						if (Operators.CompareString(finalans, "0", false) != 0)
						{
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("            ", LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
							AccTBtblDataGridView.CurrentRow.Cells[8].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							AccTBtblDataGridView.CurrentRow.Cells[4].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[10].Value;
							AccTBtblDataGridView.CurrentRow.Cells[5].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false))
							{
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(CurSign, "-", false) == 0)
								{
									AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[7].Value = ans7;
								}
								else
								{
									AccTBtblDataGridView.CurrentRow.Cells[6].Value = ans7;
									AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false))
							{
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(CurSign, "-", false) == 0)
								{
									AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[7].Value = ans7;
								}
								else
								{
									AccTBtblDataGridView.CurrentRow.Cells[6].Value = ans7;
									AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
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
				LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Capital'";
				AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Capital'";
				string sum2 = Conversions.ToString(0);
				int i6 = 0;
				while (i6 <= LedgerHeadTblDataGridView.RowCount - 1)
				{
					sum2 = Conversions.ToString(Operators.AddObject(sum2, LedgerHeadTblDataGridView.Rows[i6].Cells[2].Value));
					i6 += 1;
				}
				capitaltotal.Text = sum2;

				string d = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				capitaltotal.Text = string.Format(d, (object)Conversions.ToDouble(capitaltotal.Text));
				capitaltotal.Text = capitaltotal.Text.Replace(",", string.Empty);
				AccTBtblBindingSource.AddNew();
				AccTBtblDataGridView.CurrentRow.Cells[2].Value = "CAPITAL  [" + capitaltotal.Text + "]";
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
				AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
				int n3 = Conversions.ToInteger(AccountGroupHeadDataGridView.RowCount + 1);
				AccountGroupHeadBindingSource.MoveFirst();

				var loopTo2 = Conversion.Val(n3);
				for (int i7 = 1; i7 < loopTo2; i7++)
				{
					LedgerHeadTblBindingSource.Filter = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject("LedLedgerType = '", AccountGroupHeadDataGridView.CurrentRow.Cells[0].Value), "'"));
					string sum3 = Conversions.ToString(0);
					int i8 = 0;
					while (i8 <= LedgerHeadTblDataGridView.RowCount - 1)
					{
						sum3 = Conversions.ToString(Operators.AddObject(sum3, LedgerHeadTblDataGridView.Rows[i8].Cells[2].Value));
						i8 += 1;
					}
					tempanswer.Text = sum3;
					string dd = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
					tempanswer.Text = string.Format(dd, Conversions.ToDouble(tempanswer.Text));
					tempanswer.Text = tempanswer.Text.Replace(",", string.Empty);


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
					int n4 = Conversions.ToInteger(LedgerHeadTblDataGridView.RowCount + 1);
					LedgerHeadTblBindingSource.MoveFirst();

					var loopTo3 = Conversion.Val(n4);
					for (int i9 = 1; i9 < loopTo3; i9++)
					{
						string ans7 = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string ans8 = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
						string CurSign = Strings.Left(ans7, 1);
						if (Operators.CompareString(CurSign, "-", false) == 0)
						{
							ans8 = Strings.Replace(ans8, "-", "", 1, -1);
						}
						if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
						{
							AccTBtblBindingSource.AddNew();
							AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("            ", LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
							AccTBtblDataGridView.CurrentRow.Cells[8].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false))
							{
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(CurSign, "-", false) == 0)
								{
									AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[7].Value = ans8;
								}
								else
								{
									AccTBtblDataGridView.CurrentRow.Cells[6].Value = ans8;
									AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
								}
							}
							if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false))
							{
								AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
								if (Operators.CompareString(CurSign, "-", false) == 0)
								{
									AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
									AccTBtblDataGridView.CurrentRow.Cells[7].Value = ans8;
								}
								else
								{
									AccTBtblDataGridView.CurrentRow.Cells[6].Value = ans8;
									AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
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
			directexpcalc_Click(sender, e);
		}

		private void directexpcalc_Click(object sender, System.EventArgs e)
		{
			LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Direct Expenses'";
			AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Direct Expenses'";
			string sum = Conversions.ToString(0);
			int i = 0;
			while (i <= LedgerHeadTblDataGridView.RowCount - 1)
			{
				sum = Conversions.ToString(Operators.AddObject(sum, LedgerHeadTblDataGridView.Rows[i].Cells[2].Value));
				i += 1;
			}
			Direxptotal.Text = sum;

			string d = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
			Direxptotal.Text = string.Format(d, (object)Conversions.ToDouble(Direxptotal.Text));
			Direxptotal.Text = Direxptotal.Text.Replace(",", string.Empty);
			AccTBtblBindingSource.AddNew();
			AccTBtblDataGridView.CurrentRow.Cells[2].Value = "DIRECT EXPENSES  [" + Direxptotal.Text + "]";
			AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = System.Drawing.Color.Teal;
			AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = System.Drawing.Color.White;
			int n1 = Conversions.ToInteger(AccountGroupHeadDataGridView.RowCount + 1);
			AccountGroupHeadBindingSource.MoveFirst();

			var loopTo = Conversion.Val(n1);
			for (int i1 = 1; i1 < loopTo; i1++)
			{
				LedgerHeadTblBindingSource.Filter = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject("LedLedgerType = '", Conversions.ToString(AccountGroupHeadDataGridView.CurrentRow.Cells[0].Value).Replace("'", "''")), "'"));
				string sum1 = Conversions.ToString(0);
				int i2 = 0;
				while (i2 <= LedgerHeadTblDataGridView.RowCount - 1)
				{
					sum1 = Conversions.ToString(Operators.AddObject(sum1, LedgerHeadTblDataGridView.Rows[i2].Cells[2].Value));
					i2 += 1;
				}
				tempanswer.Text = sum1;
				string dd = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
				tempanswer.Text = string.Format(dd, Conversions.ToDouble(tempanswer.Text));
				tempanswer.Text = tempanswer.Text.Replace(",", string.Empty);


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
				int n2 = Conversions.ToInteger(LedgerHeadTblDataGridView.RowCount + 1);
				LedgerHeadTblBindingSource.MoveFirst();
				var loopTo1 = Conversion.Val(n2);
				for (int i3 = 1; i3 < loopTo1; i3++)
				{
					string ans6 = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
					string ans7 = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
					string CurSign = Strings.Left(ans6, 1);
					if (Operators.CompareString(CurSign, "-", false) == 0)
					{
						ans7 = Strings.Replace(ans7, "-", "", 1, -1);
					}
					if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
					{
						AccTBtblBindingSource.AddNew();
						AccTBtblDataGridView.CurrentRow.Cells[2].Value = Operators.AddObject("            ", LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
						AccTBtblDataGridView.CurrentRow.Cells[8].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value;
						if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Dr", false))
						{
							AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
							if (Operators.CompareString(CurSign, "-", false) == 0)
							{
								AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
								AccTBtblDataGridView.CurrentRow.Cells[7].Value = ans7;
							}
							else
							{
								AccTBtblDataGridView.CurrentRow.Cells[6].Value = ans7;
								AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
							}
						}
						if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[6].Value, "Cr", false))
						{
							AccTBtblDataGridView.CurrentRow.Cells[3].Value = LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value;
							if (Operators.CompareString(CurSign, "-", false) == 0)
							{
								AccTBtblDataGridView.CurrentRow.Cells[6].Value = "0";
								AccTBtblDataGridView.CurrentRow.Cells[7].Value = ans7;
							}
							else
							{
								AccTBtblDataGridView.CurrentRow.Cells[6].Value = ans7;
								AccTBtblDataGridView.CurrentRow.Cells[7].Value = "0";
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
			IndirectExpCalc_Click(sender, e);
		}
	}
}
