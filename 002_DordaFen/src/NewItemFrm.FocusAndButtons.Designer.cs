using System;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen {
	using System.Runtime.CompilerServices;
	
	
	public partial class NewItemFrm : System.Windows.Forms.Form {
		private void ItemNameDefLangTxt_GotFocus(System.Object sender, System.EventArgs e)
		{
			if (Operators.CompareString(this.ItemNameDefLangTxt.Text, "", false) == 0)
				this.ItemNameDefLangTxt.Text = this.ItemNameTxt.Text;
		}


		private void ItemCodeTxt_GotFocus(System.Object sender, System.EventArgs e)
		{
			if (Operators.CompareString(this.ItemCodeTxt.Text, "", false) == 0)
				if (Operators.CompareString(this.ItemCodeStatusTextBox.Text, "Enable", false) == 0) {
					string mycode = Conversions.ToString(Conversion.Val(this.ItemCodeStartingTextBox.Text) + 1d);
					this.ItemCodeTxt.Text = this.ItemCodePrefixTextBox.Text + mycode;
				} else {
					this.ItemCodeTxt.Text = this.ItemNameTxt.Text;
				}

		}


		private void ItemCodeTxt_LostFocus(System.Object sender, System.EventArgs e)
		{
			this.ItemCodeTxt.Text = this.ItemCodeTxt.Text.Trim();
			if (Operators.CompareString(this.ItemCodeAvoidSpecialCharTextBox.Text, "Reject Special Characters", false) == 0) {
				int i;
				string k;
				string JkRate = this.ItemCodeTxt.Text;
				k = "!@#$%^&*()_+=~`*-[{]}|\\;:'<,>.?/";
				int withBlock = Strings.Len(JkRate);
				for (i = 1; i <= withBlock; i++) {
					if (Strings.InStr(k, Strings.Mid(JkRate, i, 1), Microsoft.VisualBasic.CompareMethod.Binary) != 0) {
#pragma warning disable CS0618
						Microsoft.VisualBasic.CompilerServices.StringType.MidStmtStr(ref JkRate, i, 1, " ");
#pragma warning restore CS0618
					}
				}

				this.ItemCodeTxt.Text = JkRate;
				this.ItemCodeTxt.Text = this.ItemCodeTxt.Text.Replace(" ", "");
			}
		}


		private void BarCodeTxt_GotFocus(System.Object sender, System.EventArgs e)
		{
			if (Operators.CompareString(this.BarCodeTxt.Text, "", false) == 0)
				if (Operators.CompareString(this.BarcodeStatusTextBox.Text, "Enable", false) == 0) {
					string mycode = Conversions.ToString(Conversion.Val(this.BarcodeStaringTextBox.Text) + 1d);
					this.BarCodeTxt.Text = this.BarcodePrefixTextBox.Text + mycode;
				} else {
					this.BarCodeTxt.Text = this.ItemNameTxt.Text;
				}

		}


		private void MinRateTxt_TextChanged(System.Object sender, System.EventArgs e)
		{
			string sum;
			sum = Conversions.ToString(Conversion.Val(this.MinRateTxt.Text) + Conversion.Val(this.MaxRateTxt.Text));
			if (Conversion.Val(sum) > 0d)
				this.MinMaxStatusCmb.Text = "Enabled";
			else {
				this.MinMaxStatusCmb.Text = "Disabled";
			}
		}


		private void MaxRateTxt_TextChanged(System.Object sender, System.EventArgs e)
		{
			string sum;
			sum = Conversions.ToString(Conversion.Val(this.MinRateTxt.Text) + Conversion.Val(this.MaxRateTxt.Text));
			if (Conversion.Val(sum) > 0d)
				this.MinMaxStatusCmb.Text = "Enabled";
			else {
				this.MinMaxStatusCmb.Text = "Disabled";
			}

		}

		private void NewItemFrm_KeyDown(object sender, KeyEventArgs e) {
			if (e.KeyCode == Keys.Return) {
				SendKeys.Send("{TAB}");
				e.Handled = true;
			}
			if (e.KeyCode == Keys.F6)
				SaveBtn2_Click(RuntimeHelpers.GetObjectValue(sender), e);

			if (e.KeyCode == Keys.F5)
				saveandnew_Click(RuntimeHelpers.GetObjectValue(sender), e);

			if (e.KeyCode == Keys.Escape)
				Button4_Click(RuntimeHelpers.GetObjectValue(sender), e);

		}

		private void Button4_Click(object sender, EventArgs e) {
			this.ItemNameTxt.Text = "";
			this.ItemNameDefLangTxt.Text = "";
			this.ItemCodeTxt.Text = "";
			this.BarCodeTxt.Text = "";
			this.CostRateTxt.Text = "";
			this.SalesRateTxt.Text = "";
			this.WholeSaleRateTxt.Text = "";
			this.MRPTxt.Text = "";
			this.MinRateTxt.Text = "";
			this.MaxRateTxt.Text = "";
			this.ReOrderLevelTxt.Text = "";
			this.DiscountPerTxt.Text = "";
			this.DescriptionTxt.Text = "";

			this.UnitNameBigger.Text = "";
			this.QtyBigger.Text = "";
			this.CostBigger.Text = "";
			this.RetailPerBigger.Text = "";
			this.RetailAmtBigger.Text = "";
			this.WholePerBigger.Text = "";
			this.WholeSaleBigger.Text = "";
			this.MRPBPerBigger.Text = "";
			this.MRPPriceBigger.Text = "";
			this.BarcodeBigger.Text = "";
			this.ItemNameBigger.Text = "";

			this.UnitName2nd.Text = "";
			this.Qty2nd.Text = "";
			this.Cost2nd.Text = "";
			this.RetailPer2nd.Text = "";
			this.RetailAmt2nd.Text = "";
			this.WholePer2nd.Text = "";
			this.WholeSale2nd.Text = "";
			this.MRPBPer2nd.Text = "";
			this.MRPPrice2nd.Text = "";
			this.Barcode2nd.Text = "";
			this.ItemName2nd.Text = "";

			this.UnitName3rd.Text = "";
			this.Qty3rd.Text = "";
			this.Cost3rd.Text = "";
			this.RetailPer3rd.Text = "";
			this.RetailAmt3rd.Text = "";
			this.WholePer3rd.Text = "";
			this.WholeSale3rd.Text = "";
			this.MRPBPer3rd.Text = "";
			this.MRPPrice3rd.Text = "";
			this.Barcode3rd.Text = "";
			this.ItemName3rd.Text = "";

			this.UnitName4th.Text = "";
			this.Qty4th.Text = "";
			this.Cost4th.Text = "";
			this.RetailPer4th.Text = "";
			this.RetailAmt4th.Text = "";
			this.WholePer4th.Text = "";
			this.WholeSale4th.Text = "";
			this.MRPBPer4th.Text = "";
			this.MRPPrice4th.Text = "";
			this.Barcode4th.Text = "";
			this.ItemName4th.Text = "";
			this.Close();
		}

		private void NewItemFrm_Activated(object sender, EventArgs e) {
			this.RectangleShape2.Width = this.Width;
			this.RectangleShape2.Height = this.Height;
			this.RectangleShape2.Left = 0;
			this.RectangleShape2.Top = 0;
		}

		private void Button8_Click(object sender, EventArgs e) {
			if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(My.MyProject.Forms.MdiMainFrm.Uinterface.Text, "", false) == 0) {
				My.MyProject.Forms.NewUnit.MdiParent = My.MyProject.Forms.MdiMainFrm;
				My.MyProject.Forms.NewUnit.Show();
			} else {
				My.MyProject.Forms.NewUnit.ShowDialog();
			}

		}


		private void Button9_Click(object sender, EventArgs e) {
			if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(My.MyProject.Forms.MdiMainFrm.Uinterface.Text, "", false) == 0) {
				My.MyProject.Forms.NewCategoryFrm2.MdiParent = My.MyProject.Forms.MdiMainFrm;
				My.MyProject.Forms.NewCategoryFrm2.Show();
			} else {
				My.MyProject.Forms.NewCategoryFrm2.ShowDialog();
			}
		}


		private void Button10_Click(object sender, EventArgs e) {
			if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(My.MyProject.Forms.MdiMainFrm.Uinterface.Text, "", false) == 0) {
				var _with1 = My.MyProject.Forms.NewManufactrurer;
				_with1.MdiParent = My.MyProject.Forms.MdiMainFrm;
				_with1.Show();
			} else {
				var _with2 = My.MyProject.Forms.NewManufactrurer;
				_with2.ShowDialog();
			}
		}

		private void Button30_Click(object sender, EventArgs e) {
			if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(My.MyProject.Forms.MdiMainFrm.Uinterface.Text, "", false) == 0) {
				var _with4 = My.MyProject.Forms.NewRackFrm;
				_with4.MdiParent = My.MyProject.Forms.MdiMainFrm;
				_with4.Show();
			} else {
				var _with5 = My.MyProject.Forms.NewRackFrm;
				_with5.ShowDialog();
			}
		}

		private void Button31_Click(object sender, EventArgs e) {
			if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(My.MyProject.Forms.MdiMainFrm.Uinterface.Text, "", false) == 0) {
				var _with6 = My.MyProject.Forms.NewTaxClassFrm;
				_with6.MdiParent = My.MyProject.Forms.MdiMainFrm;
				_with6.Show();
			} else {
				My.MyProject.Forms.NewTaxClassFrm.ShowDialog();
			}
		}

		private void PermissionTimer_Tick(object sender, EventArgs e) {
			if (Operators.CompareString(this.newpermission.Text, "Block", false) == 0) {
				this.PermissionTimer.Enabled = false;
				Interaction.MsgBox("User permission denied.", MsgBoxStyle.OkOnly, null);
				this.Close();
			}

			if (this.PermissionTimer.Enabled)
				this.PermissionTimer.Enabled = false;
		}

	}

}
