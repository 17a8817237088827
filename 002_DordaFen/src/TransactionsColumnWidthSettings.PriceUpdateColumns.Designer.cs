using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class TransactionsColumnWidthSettings : global::System.Windows.Forms.Form
{
	private void custom2chk_CheckedChanged(System.Object sender, System.EventArgs e)
	{
		if (Conversion.Val(WCustomize2TextBox.Text) == 0d)
		{
			if (custom2chk.Checked)
			{
				WCustomize2TextBox.Text = Conversions.ToString(100);
			}
			else
			{
				WCustomize2TextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WCustomize2TextBox.Text) != 0d)
		{
			if (custom2chk.Checked)
			{
				SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[70], WCustomize2TextBox.Text);
			}
			else
			{
				WCustomize2TextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WCustomize2TextBox.Text) == 0d)
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[70].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[70].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[70], WCustomize2TextBox.Text);
		}
	}

	private void WCustomize2TextBox_TextChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WCustomize2TextBox.Text) == 0d)
		{
			custom2chk.Checked = false;
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[70].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[70].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[70], WCustomize2TextBox.Text);
			custom2chk.Checked = true;
		}
	}

	private void custom3chk_CheckedChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WCustomize3TextBox.Text) == 0d)
		{
			if (custom3chk.Checked)
			{
				WCustomize3TextBox.Text = Conversions.ToString(100);
			}
			else
			{
				WCustomize3TextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WCustomize3TextBox.Text) != 0d)
		{
			if (custom3chk.Checked)
			{
				SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[71], WCustomize3TextBox.Text);
			}
			else
			{
				WCustomize3TextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WCustomize3TextBox.Text) == 0d)
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[71].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[71].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[71], WCustomize3TextBox.Text);
		}
	}

	private void WCustomize3TextBox_TextChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WCustomize3TextBox.Text) == 0d)
		{
			custom3chk.Checked = false;
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[71].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[71].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[71], WCustomize3TextBox.Text);
			custom3chk.Checked = true;
		}
	}

	private void Retailperchk_CheckedChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WUpdRetailPricePerTextBox.Text) == 0d)
		{
			if (Retailperchk.Checked)
			{
				WUpdRetailPricePerTextBox.Text = Conversions.ToString(100);
			}
			else
			{
				WUpdRetailPricePerTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WUpdRetailPricePerTextBox.Text) != 0d)
		{
			if (Retailperchk.Checked)
			{
				SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[96], WUpdRetailPricePerTextBox.Text);
			}
			else
			{
				WUpdRetailPricePerTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WUpdRetailPricePerTextBox.Text) == 0d)
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[96].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[96].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[96], WUpdRetailPricePerTextBox.Text);
		}
	}

	private void WUpdRetailPricePerTextBox_TextChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WUpdRetailPricePerTextBox.Text) == 0d)
		{
			Retailperchk.Checked = false;
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[96].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[96].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[96], WUpdRetailPricePerTextBox.Text);
			Retailperchk.Checked = true;
		}
	}

	private void retailamtchk_CheckedChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WUpdRetailPriceAmtTextBox.Text) == 0d)
		{
			if (retailamtchk.Checked)
			{
				WUpdRetailPriceAmtTextBox.Text = Conversions.ToString(100);
			}
			else
			{
				WUpdRetailPriceAmtTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WUpdRetailPriceAmtTextBox.Text) != 0d)
		{
			if (retailamtchk.Checked)
			{
				SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[97], WUpdRetailPriceAmtTextBox.Text);
			}
			else
			{
				WUpdRetailPriceAmtTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WUpdRetailPriceAmtTextBox.Text) == 0d)
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[97].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[97].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[97], WUpdRetailPriceAmtTextBox.Text);
		}
	}

	private void WUpdRetailPriceAmtTextBox_TextChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WUpdRetailPriceAmtTextBox.Text) == 0d)
		{
			retailamtchk.Checked = false;
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[97].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[97].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[97], WUpdRetailPriceAmtTextBox.Text);
			retailamtchk.Checked = true;
		}
	}

	private void whperchk_CheckedChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WUpdWholesalePricePerTextBox.Text) == 0d)
		{
			if (whperchk.Checked)
			{
				WUpdWholesalePricePerTextBox.Text = Conversions.ToString(100);
			}
			else
			{
				WUpdWholesalePricePerTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WUpdWholesalePricePerTextBox.Text) != 0d)
		{
			if (whperchk.Checked)
			{
				SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[98], WUpdWholesalePricePerTextBox.Text);
			}
			else
			{
				WUpdWholesalePricePerTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WUpdWholesalePricePerTextBox.Text) == 0d)
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[98].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[98].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[98], WUpdWholesalePricePerTextBox.Text);
		}
	}

	private void WUpdWholesalePricePerTextBox_TextChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WUpdWholesalePricePerTextBox.Text) == 0d)
		{
			whperchk.Checked = false;
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[98].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[98].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[98], WUpdWholesalePricePerTextBox.Text);
			whperchk.Checked = true;
		}
	}

	private void wholesaleamtchk_CheckedChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WUpdWholesalePriceAmtTextBox.Text) == 0d)
		{
			if (wholesaleamtchk.Checked)
			{
				WUpdWholesalePriceAmtTextBox.Text = Conversions.ToString(100);
			}
			else
			{
				WUpdWholesalePriceAmtTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WUpdWholesalePriceAmtTextBox.Text) != 0d)
		{
			if (wholesaleamtchk.Checked)
			{
				SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[99], WUpdWholesalePriceAmtTextBox.Text);
			}
			else
			{
				WUpdWholesalePriceAmtTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WUpdWholesalePriceAmtTextBox.Text) == 0d)
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[99].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[99].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[99], WUpdWholesalePriceAmtTextBox.Text);
		}
	}

	private void WUpdWholesalePriceAmtTextBox_TextChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WUpdWholesalePriceAmtTextBox.Text) == 0d)
		{
			wholesaleamtchk.Checked = false;
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[99].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[99].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[99], WUpdWholesalePriceAmtTextBox.Text);
			wholesaleamtchk.Checked = true;
		}
	}

	private void mrpper_CheckedChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WUpdMRPPerTextBox.Text) == 0d)
		{
			if (mrpper.Checked)
			{
				WUpdMRPPerTextBox.Text = Conversions.ToString(100);
			}
			else
			{
				WUpdMRPPerTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WUpdMRPPerTextBox.Text) != 0d)
		{
			if (mrpper.Checked)
			{
				SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[100], WUpdMRPPerTextBox.Text);
			}
			else
			{
				WUpdMRPPerTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WUpdMRPPerTextBox.Text) == 0d)
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[100].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[100].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[100], WUpdMRPPerTextBox.Text);
		}
	}

	private void WUpdMRPPerTextBox_TextChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WUpdMRPPerTextBox.Text) == 0d)
		{
			mrpper.Checked = false;
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[100].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[100].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[100], WUpdMRPPerTextBox.Text);
			mrpper.Checked = true;
		}
	}

	private void mrpchk_CheckedChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WUpdMRPAmtTextBox.Text) == 0d)
		{
			if (mrpchk.Checked)
			{
				WUpdMRPAmtTextBox.Text = Conversions.ToString(100);
			}
			else
			{
				WUpdMRPAmtTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WUpdMRPAmtTextBox.Text) != 0d)
		{
			if (mrpchk.Checked)
			{
				SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[101], WUpdMRPAmtTextBox.Text);
			}
			else
			{
				WUpdMRPAmtTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WUpdMRPAmtTextBox.Text) == 0d)
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[101].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[101].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[101], WUpdMRPAmtTextBox.Text);
		}
	}

	private void WUpdMRPAmtTextBox_TextChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WUpdMRPAmtTextBox.Text) == 0d)
		{
			mrpchk.Checked = false;
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[101].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[101].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[101], WUpdMRPAmtTextBox.Text);
			mrpchk.Checked = true;
		}
	}

	private void chkotherlang_CheckedChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WSearchDefLangTextBox.Text) == 0d)
		{
			if (chkotherlang.Checked)
			{
				WSearchDefLangTextBox.Text = Conversions.ToString(100);
			}
			else
			{
				WSearchDefLangTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WSearchDefLangTextBox.Text) != 0d)
		{
			if (chkotherlang.Checked)
			{
				SetColumnWidth(My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[2], WSearchDefLangTextBox.Text);
			}
			else
			{
				WSearchDefLangTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WSearchDefLangTextBox.Text) == 0d)
		{
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[2].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[2].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[2], WSearchDefLangTextBox.Text);
		}
	}

	private void WSearchDefLangTextBox_TextChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WSearchDefLangTextBox.Text) == 0d)
		{
			chkotherlang.Checked = false;
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[2].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[2].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[2], WSearchDefLangTextBox.Text);
			chkotherlang.Checked = true;
		}
	}

	private void chkitmcode_CheckedChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WSearchItemCodeTextBox.Text) == 0d)
		{
			if (chkitmcode.Checked)
			{
				WSearchItemCodeTextBox.Text = Conversions.ToString(100);
			}
			else
			{
				WSearchItemCodeTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WSearchItemCodeTextBox.Text) != 0d)
		{
			if (chkitmcode.Checked)
			{
				SetColumnWidth(My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[3], WSearchItemCodeTextBox.Text);
			}
			else
			{
				WSearchItemCodeTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WSearchItemCodeTextBox.Text) == 0d)
		{
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[3].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[3].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[3], WSearchItemCodeTextBox.Text);
		}
	}

	private void WSearchItemCodeTextBox_TextChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WSearchItemCodeTextBox.Text) == 0d)
		{
			chkitmcode.Checked = false;
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[3].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[3].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[3], WSearchItemCodeTextBox.Text);
			chkitmcode.Checked = true;
		}
	}

	private void chkbarcode_CheckedChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WSearchBarcodeTextBox.Text) == 0d)
		{
			if (chkbarcode.Checked)
			{
				WSearchBarcodeTextBox.Text = Conversions.ToString(100);
			}
			else
			{
				WSearchBarcodeTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WSearchBarcodeTextBox.Text) != 0d)
		{
			if (chkbarcode.Checked)
			{
				SetColumnWidth(My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[4], WSearchBarcodeTextBox.Text);
			}
			else
			{
				WSearchBarcodeTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WSearchBarcodeTextBox.Text) == 0d)
		{
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[4].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[4].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[4], WSearchBarcodeTextBox.Text);
		}
	}

	private void WSearchBarcodeTextBox_TextChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WSearchBarcodeTextBox.Text) == 0d)
		{
			chkbarcode.Checked = false;
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[4].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[4].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[4], WSearchBarcodeTextBox.Text);
			chkbarcode.Checked = true;
		}
	}

	private void chkcost_CheckedChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WSearchCostTextBox.Text) == 0d)
		{
			if (chkcost.Checked)
			{
				WSearchCostTextBox.Text = Conversions.ToString(100);
			}
			else
			{
				WSearchCostTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WSearchCostTextBox.Text) != 0d)
		{
			if (chkcost.Checked)
			{
				SetColumnWidth(My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[11], WSearchCostTextBox.Text);
			}
			else
			{
				WSearchCostTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WSearchCostTextBox.Text) == 0d)
		{
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[11].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[11].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[11], WSearchCostTextBox.Text);
		}
	}

	private void WSearchCostTextBox_TextChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WSearchCostTextBox.Text) == 0d)
		{
			chkcost.Checked = false;
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[11].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[11].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[11], WSearchCostTextBox.Text);
			chkcost.Checked = true;
		}
	}

	private void chkretail_CheckedChanged(object sender, System.EventArgs e)
	{
		if (Conversion.Val(WSearchRetailTextBox.Text) == 0d)
		{
			if (chkretail.Checked)
			{
				WSearchRetailTextBox.Text = Conversions.ToString(100);
			}
			else
			{
				WSearchRetailTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WSearchRetailTextBox.Text) != 0d)
		{
			if (chkretail.Checked)
			{
				SetColumnWidth(My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[12], WSearchRetailTextBox.Text);
			}
			else
			{
				WSearchRetailTextBox.Text = Conversions.ToString(0);
			}
		}
		if (Conversion.Val(WSearchRetailTextBox.Text) == 0d)
		{
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[12].Visible = false;
		}
		else
		{
			My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[12].Visible = true;
			SetColumnWidth(My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[12], WSearchRetailTextBox.Text);
		}
	}
}
}
