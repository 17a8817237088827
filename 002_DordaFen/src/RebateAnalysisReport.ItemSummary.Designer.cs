using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen;

public partial class RebateAnalysisReport : Form
{
	private void ByItemSummarizedToolStripMenuItem_Click(object sender, EventArgs e)
	{
		My.MyProject.Forms.SummariseItemWiseTransactions.Show();
		My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;
		if (My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount != Conversion.Val("0"))
		{
			checked
			{
				int existingRows = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
				My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
				for (int removeIndex = 1; (double)removeIndex < Conversion.Val(existingRows); removeIndex++)
				{
					My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
					My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
				}
			}
		}
		checked
		{
			int lastSourceIndex = TransactionsTBLDataGridView.RowCount - 1;
			for (int sourceIndex = 0; sourceIndex <= lastSourceIndex; sourceIndex++)
			{
				My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
				DataGridViewRow targetRow = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow;
				DataGridViewRow sourceRow = TransactionsTBLDataGridView.Rows[sourceIndex];
				for (int cellIndex = 0; cellIndex <= 55; cellIndex++)
				{
					targetRow.Cells[cellIndex].Value = RuntimeHelpers.GetObjectValue(sourceRow.Cells[cellIndex].Value);
				}
			}
			for (int row = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1; row >= 0; row--)
			{
				for (int earlierRow = row - 1; earlierRow >= 0; earlierRow--)
				{
					if (Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[row].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[earlierRow].Cells[14].Value, TextCompare: false))
					{
						My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(row);
						break;
					}
				}
			}
			int summaryRows = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
			My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
			for (int summaryIndex = 1; (double)summaryIndex < Conversion.Val(summaryRows); summaryIndex++)
			{
				string total27 = Conversions.ToString(0);
				int lastRow27 = TransactionsTBLDataGridView.RowCount - 1;
				for (int sourceRow = 0; sourceRow <= lastRow27; sourceRow++)
				{
					if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[sourceRow].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, TextCompare: false))
					{
						total27 = Conversions.ToString(Operators.AddObject(total27, TransactionsTBLDataGridView.Rows[sourceRow].Cells[27].Value));
					}
				}
				My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = total27;
				string total42 = Conversions.ToString(0);
				int lastRow42 = TransactionsTBLDataGridView.RowCount - 1;
				for (int sourceRow = 0; sourceRow <= lastRow42; sourceRow++)
				{
					if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[sourceRow].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, TextCompare: false))
					{
						total42 = Conversions.ToString(Operators.AddObject(total42, TransactionsTBLDataGridView.Rows[sourceRow].Cells[42].Value));
					}
				}
				My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = total42;
				string total43 = Conversions.ToString(0);
				int lastRow43 = TransactionsTBLDataGridView.RowCount - 1;
				for (int sourceRow = 0; sourceRow <= lastRow43; sourceRow++)
				{
					if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[sourceRow].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, TextCompare: false))
					{
						total43 = Conversions.ToString(Operators.AddObject(total43, TransactionsTBLDataGridView.Rows[sourceRow].Cells[43].Value));
					}
				}
				My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = total43;
				string total44 = Conversions.ToString(0);
				int lastRow44 = TransactionsTBLDataGridView.RowCount - 1;
				for (int sourceRow = 0; sourceRow <= lastRow44; sourceRow++)
				{
					if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[sourceRow].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, TextCompare: false))
					{
						total44 = Conversions.ToString(Operators.AddObject(total44, TransactionsTBLDataGridView.Rows[sourceRow].Cells[44].Value));
					}
				}
				My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = total44;
				string total45 = Conversions.ToString(0);
				int lastRow45 = TransactionsTBLDataGridView.RowCount - 1;
				for (int sourceRow = 0; sourceRow <= lastRow45; sourceRow++)
				{
					if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[sourceRow].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, TextCompare: false))
					{
						total45 = Conversions.ToString(Operators.AddObject(total45, TransactionsTBLDataGridView.Rows[sourceRow].Cells[45].Value));
					}
				}
				My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = total45;
				string total46 = Conversions.ToString(0);
				int lastRow46 = TransactionsTBLDataGridView.RowCount - 1;
				for (int sourceRow = 0; sourceRow <= lastRow46; sourceRow++)
				{
					if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[sourceRow].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, TextCompare: false))
					{
						total46 = Conversions.ToString(Operators.AddObject(total46, TransactionsTBLDataGridView.Rows[sourceRow].Cells[46].Value));
					}
				}
				My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = total46;
				string total53 = Conversions.ToString(0);
				int lastRow53 = TransactionsTBLDataGridView.RowCount - 1;
				for (int sourceRow = 0; sourceRow <= lastRow53; sourceRow++)
				{
					if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[sourceRow].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, TextCompare: false))
					{
						total53 = Conversions.ToString(Operators.AddObject(total53, TransactionsTBLDataGridView.Rows[sourceRow].Cells[53].Value));
					}
				}
				My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = total53;
				string total54 = Conversions.ToString(0);
				int lastRow54 = TransactionsTBLDataGridView.RowCount - 1;
				for (int sourceRow = 0; sourceRow <= lastRow54; sourceRow++)
				{
					if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[sourceRow].Cells[14].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value, TextCompare: false))
					{
						total54 = Conversions.ToString(Operators.AddObject(total54, TransactionsTBLDataGridView.Rows[sourceRow].Cells[54].Value));
					}
				}
				My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = total54;
				My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
			}
			My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[12].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
			My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[12].Visible = true;
			My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[14].Visible = true;
			My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[15].Visible = true;
			My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;
			My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27], System.ComponentModel.ListSortDirection.Descending);
			My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Item Wise";
			My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
		}
	}
}
