using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Windows.Forms;

namespace DordaFen
{
	public partial class ImportingFrm : System.Windows.Forms.Form
	{
		private void FillByMVoucherNameMPartyMBranchToolStripButton_Click(object sender, EventArgs e)
		{
			try
			{
				TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMBranch(DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox1.Text, MPartyToolStripTextBox1.Text, MBranchToolStripTextBox1.Text);
			}
			catch (Exception ex)
			{
				MessageBox.Show(ex.Message);
			}
		}

		private void ShowItemsBtn_Click(object sender, EventArgs e)
		{
		}

		private void SelectAllBtn_Click(object sender, EventArgs e)
		{
			int NoRec = TransactionsTBLDataGridView1.RowCount + 1;

			TransactionsTBLBindingSource.MoveFirst();
			for (int i = 1, loopTo = (int)Conversion.Val(NoRec); i < loopTo; i++)
			{
				var ST = Conversions.ToString(TransactionsTBLDataGridView1.CurrentRow.Cells[62].Value);

				if (Operators.CompareString(ST, "Imported", false) != 0)
					TransactionsTBLDataGridView1.CurrentRow.Cells[62].Value = "Imported";
				TransactionsTBLBindingSource.MoveNext();
			}
		}

		private void CheckBox1_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox1.Checked)
			{
				ImportAgainBtn.Visible = true;
			}
			else
			{
				ImportAgainBtn.Visible = false;
			}
		}
	}
}
