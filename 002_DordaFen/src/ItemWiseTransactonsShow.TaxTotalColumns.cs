/*
 * Keeps stored column-visibility settings and two open report grids in step with a set of check
 * boxes, then saves those settings. Each CheckedChanged handler writes "Show" or "Hide" into one
 * cell of the settings grid's current row. For each of the two report forms that is visible at
 * that moment, it then sets the Visible flag of the report column at that same index. The box
 * numbered N drives index N-1, and the four named boxes continue the run at 53 to 56. Nothing
 * reaches the database until Button35_Click ends the pending edit and pushes the data set through
 * the table adapter manager.
 */
using System;
using System.Windows.Forms;

namespace DordaFen
{
	public partial class ItemWiseTransactonsShow : Form
	{
		/// <summary>
		/// Drives index 34, which is 35 minus one. The settings cell and the report column share
		/// that index, so the settings grid's column order must match the column order of both
		/// report grids. Inserting or removing a column in any of them shifts every mapping in this
		/// file.
		/// </summary>
		private void CheckBox35_CheckedChanged(object sender, EventArgs e)
		{
			// Checked means the column is wanted: the cell gets "Show" and each visible report
			// shows column 34. Unchecked writes "Hide" and hides the column.
			if (CheckBox35.Checked)
			{
				// CurrentRow must be non-null here, because the cell is written before either
				// report is touched. The string stays in the bound row as a pending edit until
				// Button35_Click ends the edit and saves.
				CLTraItmRptDataGridView.CurrentRow.Cells[34].Value = "Show";
				// A report form that is not visible is skipped, and its column keeps whatever
				// Visible value it already had. In that case only the settings cell records the
				// choice.
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[34].Visible = true;
				}
				// The two reports are checked independently, so when both are open the same column
				// index changes in both grids.
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[34].Visible = true;
				}
			}
			else
			{
				// The unchecked branch is the inverse of the checked one, so ticking and then
				// unticking leaves the open reports' column hidden and the cell holding "Hide".
				CLTraItmRptDataGridView.CurrentRow.Cells[34].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[34].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[34].Visible = false;
				}
			}
		}

		/// <summary>
		/// Same pattern for index 35. Example: ticking this box with only the profit report open
		/// writes "Show" into cell 35 and makes column 35 of the profit grid visible. The item-wise
		/// form is left untouched.
		/// </summary>
		private void CheckBox36_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox36.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[35].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[35].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[35].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[35].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[35].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[35].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 36. CheckedChanged is raised whenever the Checked value changes, including
		/// when code sets it. Any code that assigns this box therefore also writes into the current
		/// row and updates the open reports.
		/// </summary>
		private void CheckBox37_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox37.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[36].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[36].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[36].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[36].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[36].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[36].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 37. The current row decides which settings row receives the string. If the
		/// user moves to another row of the settings grid, later toggles write into that row
		/// instead.
		/// </summary>
		private void CheckBox38_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox38.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[37].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[37].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[37].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[37].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[37].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[37].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 38. Column indexes count from zero and include hidden columns, so index 38
		/// is the 39th column of each report grid whether or not earlier columns are shown.
		/// </summary>
		private void CheckBox39_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox39.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[38].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[38].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[38].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[38].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[38].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[38].Visible = false;
				}
			}
		}

		/// <summary>
		/// CheckBox40 maps to index 39. Unticking it with both reports open stores "Hide" in cell
		/// 39 of the current row and hides column 39 in both the item-wise grid and the profit
		/// grid.
		/// </summary>
		private void CheckBox40_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox40.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[39].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[39].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[39].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[39].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[39].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[39].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 40. An index out of range throws, so the settings row and each open report
		/// grid need at least 41 columns for this handler to complete.
		/// </summary>
		private void CheckBox41_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox41.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[40].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[40].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[40].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[40].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[40].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[40].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 41. The steps run in order with no exception handling. If updating the
		/// item-wise report throws, the profit report is not updated, but the settings cell has
		/// already been set.
		/// </summary>
		private void CheckBox42_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox42.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[41].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[41].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[41].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[41].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[41].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[41].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 42. The cell receives text rather than a Boolean, so the settings column
		/// must accept string values.
		/// </summary>
		private void CheckBox43_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox43.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[42].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[42].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[42].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[42].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[42].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[42].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 43. The item-wise report is updated before the profit report. The two
		/// updates do not depend on each other, so their order does not change the result.
		/// </summary>
		private void CheckBox44_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox44.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[43].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[43].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[43].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[43].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[43].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[43].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 44. Toggling while neither report is visible changes only the settings
		/// cell and sets no report column.
		/// </summary>
		private void CheckBox45_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox45.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[44].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[44].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[44].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[44].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[44].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[44].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 45, so this cell and report column 45 move together when the box is
		/// toggled.
		/// </summary>
		private void CheckBox46_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox46.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[45].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[45].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[45].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[45].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[45].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[45].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 46. Both branches write the settings cell first and only then look at the
		/// report forms.
		/// </summary>
		private void CheckBox47_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox47.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[46].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[46].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[46].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[46].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[46].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[46].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 47. The written string is the only change that Button35_Click persists;
		/// column visibility in the report grids is not saved by this form.
		/// </summary>
		private void CheckBox48_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox48.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[47].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[47].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[47].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[47].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[47].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[47].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 48, which is 49 minus one. It writes cell 48 and the column at index 48 of
		/// each visible report.
		/// </summary>
		private void CheckBox49_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox49.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[48].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[48].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[48].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[48].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[48].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[48].Visible = false;
				}
			}
		}

		/// <summary>
		/// Drives index 49: cell 49 gets "Show" or "Hide", and column 49 of the visible profit
		/// report follows the box.
		/// </summary>
		private void CheckBox50_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox50.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[49].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[49].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[49].Visible = true;
				}
			}
			else
			{
				// Unticking hides column 49 in whichever of the two reports is visible.
				CLTraItmRptDataGridView.CurrentRow.Cells[49].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[49].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[49].Visible = false;
				}
			}
		}

		/// <summary>
		/// Drives index 50: cell 50 records the choice, and column 50 of the visible profit report
		/// follows the box.
		/// </summary>
		private void CheckBox51_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox51.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[50].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[50].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[50].Visible = true;
				}
			}
			else
			{
				// Unticking hides column 50 in each visible report.
				CLTraItmRptDataGridView.CurrentRow.Cells[50].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[50].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[50].Visible = false;
				}
			}
		}

		/// <summary>
		/// Drives index 51: cell 51 records the choice, and column 51 of the visible profit report
		/// follows the box.
		/// </summary>
		private void CheckBox52_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox52.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[51].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[51].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[51].Visible = true;
				}
			}
			else
			{
				// Unticking hides column 51 in each visible report.
				CLTraItmRptDataGridView.CurrentRow.Cells[51].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[51].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[51].Visible = false;
				}
			}
		}

		/// <summary>
		/// Saves the settings rows edited through the check boxes and closes the form. The order of
		/// the steps matters: pending edits must be committed before the update can see them.
		/// </summary>
		private void Button35_Click(object sender, EventArgs e)
		{
			// Validate checks the control that last had focus, so a value still being edited there
			// is committed before saving.
			Validate();
			// EndEdit applies the pending edit on the current row, including the "Show"/"Hide"
			// strings written by the handlers. Without it, UpdateAll would not see that row's
			// change.
			this.CLTraItmRptBindingSource.EndEdit();
			// UpdateAll writes the changed tables of the data set back to the database through
			// their table adapters. If it throws, Close is not reached and the form stays open.
			TableAdapterManager.UpdateAll(this.DordaFenDBDataSet);
			// Close runs only after a save that did not throw.
			Close();
		}

		private void Panel2_Paint(object sender, PaintEventArgs e)
		{
		}

		/// <summary>
		/// Drives index 52, one past CheckBox52's 51. Cell 52 records the choice, and column 52 of
		/// the visible profit report follows the box.
		/// </summary>
		private void CheckBox53_CheckedChanged(object sender, EventArgs e)
		{
			if (CheckBox53.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[52].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[52].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[52].Visible = true;
				}
			}
			else
			{
				// Unticking hides column 52 in each visible report.
				CLTraItmRptDataGridView.CurrentRow.Cells[52].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[52].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[52].Visible = false;
				}
			}
		}

		/// <summary>
		/// Continues the run at index 53, right after CheckBox53's 52, even though this box is
		/// named rather than numbered. Its checked branch shows column 53 in each visible report.
		/// </summary>
		private void NonTaxableCmb_CheckedChanged(object sender, EventArgs e)
		{
			if (NonTaxableCmb.Checked)
			{
				// Like the numbered boxes, this writes into the current settings row and needs
				// that row to exist.
				CLTraItmRptDataGridView.CurrentRow.Cells[53].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[53].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[53].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[53].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[53].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[53].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 54. Ticking shows column 54 in each visible report, and unticking hides
		/// it, with "Show" or "Hide" stored in cell 54.
		/// </summary>
		private void FreeQtyChk_CheckedChanged(object sender, EventArgs e)
		{
			if (FreeQtyChk.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[54].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[54].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[54].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[54].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[54].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[54].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 55. Ticking shows column 55 in each visible report, and unticking hides
		/// it, with "Show" or "Hide" stored in cell 55.
		/// </summary>
		private void FreeAmtChk_CheckedChanged(object sender, EventArgs e)
		{
			if (FreeAmtChk.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[55].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[55].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[55].Visible = true;
				}
			}
			else
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[55].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[55].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[55].Visible = false;
				}
			}
		}

		/// <summary>
		/// Handles index 56, the highest in this file. The settings row and both report grids
		/// therefore need at least 57 columns for these handlers to complete.
		/// </summary>
		private void StockinHandChk_CheckedChanged(object sender, EventArgs e)
		{
			if (StockinHandChk.Checked)
			{
				CLTraItmRptDataGridView.CurrentRow.Cells[56].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[56].Visible = true;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[56].Visible = true;
				}
			}
			else
			{
				// Unticking writes "Hide" into cell 56 and hides column 56 in each visible report.
				// Reports that are not visible keep their current state.
				CLTraItmRptDataGridView.CurrentRow.Cells[56].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[56].Visible = false;
				}
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible)
				{
					My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[56].Visible = false;
				}
			}
		}
	}
}
