using System;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
	public partial class TransactionsColumnWidthSettings : Form
	{
		private static void SetColumnWidth(DataGridViewColumn column, string text)
		{
			column.Width = (int)Math.Max(column.MinimumWidth, Math.Min(65536d, Math.Round(Conversion.Val(text))));
		}

		private void WSearchRetailTextBox_TextChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WSearchRetailTextBox.Text) == 0d)
			{
				chkretail.Checked = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[12].Visible = false;
			}
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[12].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[12], WSearchRetailTextBox.Text);
				chkretail.Checked = true;
			}
		}

		private void chkwholesale_CheckedChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WSearchWholeSaleTextBox.Text) == 0d)
			{
				if (chkwholesale.Checked)
					WSearchWholeSaleTextBox.Text = Conversions.ToString(100);
				else
				{
					WSearchWholeSaleTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WSearchWholeSaleTextBox.Text) != 0d)
			{
				if (chkwholesale.Checked)
					SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[13], WSearchWholeSaleTextBox.Text);
				else
				{
					WSearchWholeSaleTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WSearchWholeSaleTextBox.Text) == 0d)
				global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[13].Visible = false;
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[13].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[13], WSearchWholeSaleTextBox.Text);
			}
		}

		private void WSearchWholeSaleTextBox_TextChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WSearchWholeSaleTextBox.Text) == 0d)
			{
				chkwholesale.Checked = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[13].Visible = false;
			}
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[13].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[13], WSearchWholeSaleTextBox.Text);
				chkwholesale.Checked = true;
			}
		}

		private void chkmrp_CheckedChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WSearchMRPTextBox.Text) == 0d)
			{
				if (chkmrp.Checked)
					WSearchMRPTextBox.Text = Conversions.ToString(100);
				else
				{
					WSearchMRPTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WSearchMRPTextBox.Text) != 0d)
			{
				if (chkmrp.Checked)
					SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[14], WSearchMRPTextBox.Text);
				else
				{
					WSearchMRPTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WSearchMRPTextBox.Text) == 0d)
				global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[14].Visible = false;
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[14].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[14], WSearchMRPTextBox.Text);
			}
		}

		private void WSearchMRPTextBox_TextChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WSearchMRPTextBox.Text) == 0d)
			{
				chkmrp.Checked = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[14].Visible = false;
			}
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[14].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.ItemHeadTblDataGridView.Columns[14], WSearchMRPTextBox.Text);
				chkmrp.Checked = true;
			}
		}

		private void CostPriceChk_CheckedChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WCostRateTextBox.Text) == 0d)
			{
				if (CostPriceChk.Checked)
					WCostRateTextBox.Text = Conversions.ToString(100);
				else
				{
					WCostRateTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WCostRateTextBox.Text) != 0d)
			{
				if (CostPriceChk.Checked)
					SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[50], WCostRateTextBox.Text);
				else
				{
					WCostRateTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WCostRateTextBox.Text) == 0d)
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[50].Visible = false;
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[50].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[50], WCostRateTextBox.Text);
			}
		}

		private void WCostRateTextBox_TextChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WCostRateTextBox.Text) == 0d)
			{
				CostPriceChk.Checked = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[50].Visible = false;
			}
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[50].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[50], WCostRateTextBox.Text);
				CostPriceChk.Checked = true;
			}
		}

		private void CostPlusTaxChk_CheckedChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WCostPlusTaxTextBox.Text) == 0d)
			{
				if (CostPlusTaxChk.Checked)
					WCostPlusTaxTextBox.Text = Conversions.ToString(100);
				else
				{
					WCostPlusTaxTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WCostPlusTaxTextBox.Text) != 0d)
			{
				if (CostPlusTaxChk.Checked)
					SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[116], WCostPlusTaxTextBox.Text);
				else
				{
					WCostPlusTaxTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WCostPlusTaxTextBox.Text) == 0d)
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[116].Visible = false;
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[116].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[116], WCostPlusTaxTextBox.Text);
			}
		}

		private void WCostPlusTaxTextBox_TextChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WCostPlusTaxTextBox.Text) == 0d)
			{
				CostPlusTaxChk.Checked = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[116].Visible = false;
			}
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[116].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[116], WCostPlusTaxTextBox.Text);
				CostPlusTaxChk.Checked = true;
			}
		}

		private void freeqtychk_CheckedChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WFreeQtyTextBox.Text) == 0d)
			{
				if (freeqtychk.Checked)
					WFreeQtyTextBox.Text = Conversions.ToString(100);
				else
				{
					WFreeQtyTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WFreeQtyTextBox.Text) != 0d)
			{
				if (freeqtychk.Checked)
					SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[111], WFreeQtyTextBox.Text);
				else
				{
					WFreeQtyTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WFreeQtyTextBox.Text) == 0d)
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[111].Visible = false;
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[111].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[111], WFreeQtyTextBox.Text);
			}
		}

		private void WFreeQtyTextBox_TextChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WFreeQtyTextBox.Text) == 0d)
			{
				freeqtychk.Checked = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[111].Visible = false;
			}
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[111].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[111], WFreeQtyTextBox.Text);
				freeqtychk.Checked = true;
			}
		}

		private void freeamtchk_CheckedChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WFreeAmtTextBox.Text) == 0d)
			{
				if (freeamtchk.Checked)
					WFreeAmtTextBox.Text = Conversions.ToString(100);
				else
				{
					WFreeAmtTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WFreeAmtTextBox.Text) != 0d)
			{
				if (freeamtchk.Checked)
					SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[112], WFreeAmtTextBox.Text);
				else
				{
					WFreeAmtTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WFreeAmtTextBox.Text) == 0d)
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[112].Visible = false;
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[112].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[112], WFreeAmtTextBox.Text);
			}
		}

		private void WFreeAmtTextBox_TextChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WFreeAmtTextBox.Text) == 0d)
			{
				freeamtchk.Checked = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[112].Visible = false;
			}
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[112].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[112], WFreeAmtTextBox.Text);
				freeamtchk.Checked = true;
			}
		}

		private void EmployeeChk_CheckedChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WEmployeeTextBox.Text) == 0d)
			{
				if (EmployeeChk.Checked)
					WEmployeeTextBox.Text = Conversions.ToString(100);
				else
				{
					WEmployeeTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WEmployeeTextBox.Text) != 0d)
			{
				if (EmployeeChk.Checked)
					SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[10], WEmployeeTextBox.Text);
				else
				{
					WEmployeeTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WEmployeeTextBox.Text) == 0d)
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[10].Visible = false;
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[10].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[10], WEmployeeTextBox.Text);
			}
		}

		private void WEmployeeTextBox_TextChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WEmployeeTextBox.Text) == 0d)
			{
				EmployeeChk.Checked = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[10].Visible = false;
			}
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[10].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[10], WEmployeeTextBox.Text);
				EmployeeChk.Checked = true;
			}
		}

		private void LineDiscChk_CheckedChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WLineDescriptionTextBox.Text) == 0d)
			{
				if (LineDiscChk.Checked)
					WLineDescriptionTextBox.Text = Conversions.ToString(100);
				else
				{
					WLineDescriptionTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WLineDescriptionTextBox.Text) != 0d)
			{
				if (LineDiscChk.Checked)
					SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[56], WLineDescriptionTextBox.Text);
				else
				{
					WLineDescriptionTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WLineDescriptionTextBox.Text) == 0d)
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[56].Visible = false;
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[56].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[56], WLineDescriptionTextBox.Text);
			}
		}

		private void WLineDescriptionTextBox_TextChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WLineDescriptionTextBox.Text) == 0d)
			{
				LineDiscChk.Checked = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[56].Visible = false;
			}
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[56].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[56], WLineDescriptionTextBox.Text);
				LineDiscChk.Checked = true;
			}
		}

		private void StockLocChk_CheckedChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WStockLocationTextBox.Text) == 0d)
			{
				if (StockLocChk.Checked)
					WStockLocationTextBox.Text = Conversions.ToString(100);
				else
				{
					WStockLocationTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WStockLocationTextBox.Text) != 0d)
			{
				if (StockLocChk.Checked)
					SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[76], WStockLocationTextBox.Text);
				else
				{
					WStockLocationTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WStockLocationTextBox.Text) == 0d)
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[76].Visible = false;
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[76].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[76], WStockLocationTextBox.Text);
			}
		}

		private void WStockLocationTextBox_TextChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WStockLocationTextBox.Text) == 0d)
			{
				StockLocChk.Checked = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[76].Visible = false;
			}
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[76].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[76], WStockLocationTextBox.Text);
				StockLocChk.Checked = true;
			}
		}

		private void PictureChk_CheckedChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WPictureTextBox.Text) == 0d)
			{
				if (PictureChk.Checked)
					WPictureTextBox.Text = Conversions.ToString(100);
				else
				{
					WPictureTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WPictureTextBox.Text) != 0d)
			{
				if (PictureChk.Checked)
					SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[129], WPictureTextBox.Text);
				else
				{
					WPictureTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WPictureTextBox.Text) == 0d)
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[129].Visible = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[130].Visible = false;
			}
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[129].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[129], WPictureTextBox.Text);
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[130].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[130], WPictureTextBox.Text);
			}
		}

		private void WPictureTextBox_TextChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WPictureTextBox.Text) == 0d)
			{
				PictureChk.Checked = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[129].Visible = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[130].Visible = false;
			}
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[129].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[129], WPictureTextBox.Text);
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[130].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[130], WPictureTextBox.Text);
				PictureChk.Checked = true;
			}
		}

		private void LandingCostChk_CheckedChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WLandingCostTextBox.Text) == 0d)
			{
				if (LandingCostChk.Checked)
					WLandingCostTextBox.Text = Conversions.ToString(100);
				else
				{
					WLandingCostTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WLandingCostTextBox.Text) != 0d)
			{
				if (LandingCostChk.Checked)
					SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[127], WLandingCostTextBox.Text);
				else
				{
					WLandingCostTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WLandingCostTextBox.Text) == 0d)
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[127].Visible = false;
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[127].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[127], WLandingCostTextBox.Text);
			}
		}

		private void WLandingCostTextBox_TextChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WLandingCostTextBox.Text) == 0d)
			{
				LandingCostChk.Checked = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[127].Visible = false;
			}
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[127].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[127], WLandingCostTextBox.Text);
				LandingCostChk.Checked = true;
			}
		}

		private void AvgCostChk_CheckedChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WAverageCostTextBox.Text) == 0d)
			{
				if (AvgCostChk.Checked)
					WAverageCostTextBox.Text = Conversions.ToString(100);
				else
				{
					WAverageCostTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WAverageCostTextBox.Text) != 0d)
			{
				if (AvgCostChk.Checked)
					SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[125], WAverageCostTextBox.Text);
				else
				{
					WAverageCostTextBox.Text = Conversions.ToString(0);
				}
			}
			if (Conversion.Val(WAverageCostTextBox.Text) == 0d)
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[125].Visible = false;
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[125].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[125], WAverageCostTextBox.Text);
			}
		}

		private void WAverageCostTextBox_TextChanged(object sender, EventArgs e)
		{
			if (Conversion.Val(WAverageCostTextBox.Text) == 0d)
			{
				AvgCostChk.Checked = false;
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[125].Visible = false;
			}
			else
			{
				global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[125].Visible = true;
				SetColumnWidth(global::DordaFen.My.MyProject.Forms.MainTransaction2.TransactionsTBLDataGridView.Columns[125], WAverageCostTextBox.Text);
				AvgCostChk.Checked = true;
			}
		}
	}
}
