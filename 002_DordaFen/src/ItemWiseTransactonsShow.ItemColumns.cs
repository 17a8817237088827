/*
 * Keeps the column visibility of two report grids in step with a set of check boxes on this form.
 * Each CheckedChanged handler ties one check box to one index, which is one less than the number
 * in the box's name. It first writes "Show" or "Hide" into the cell at that index of the current
 * row of CLTraItmRptDataGridView. It then sets the column at the same index on the
 * TransactionsTBLDataGridView of ItemWiseTransactionReport and of ProfitItemWiseTransactionReport,
 * changing each report only while that form is visible. The handlers share no state except that
 * current row and the two report forms, so they can run in any order.
 */
using System;
using System.Windows.Forms;

namespace DordaFen {
	public partial class ItemWiseTransactonsShow : Form {
		/// <summary>
		/// Handles CheckBox11, which maps to index 10. The rule subtracts one from the number in
		/// the name, so CheckBox11 gives index 10, the eleventh column. The same rule runs through
		/// every handler below, ending with CheckBox34 giving index 33.
		/// </summary>
		private void CheckBox11_CheckedChanged(object sender, EventArgs e) {
			// The checked branch shows the column and the unchecked branch hides it. Both branches
			// touch the same cell and column index, so the grids always end up matching the box's
			// final state.
			if (CheckBox11.Checked) {
				// CurrentRow is null when CLTraItmRptDataGridView has no current cell, so a row
				// must be current before this box is toggled. The row needs at least 11 cells for
				// index 10 to exist.
				CLTraItmRptDataGridView.CurrentRow.Cells[10].Value = "Show";
				// Only a visible report form is changed. A hidden one keeps whatever column state
				// it already had, so ticking the box while that report is not shown does not reach
				// it.
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[10].Visible = true;
				// The profit report is tested separately from the one above. One toggle may
				// therefore change both reports, one of them, or neither, depending on which forms
				// are visible.
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[10].Visible = true;
			} else {
				// Unchecking writes "Hide" to the same cell, so the current row records this box's
				// latest state whether or not a report form is open.
				CLTraItmRptDataGridView.CurrentRow.Cells[10].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[10].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[10].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox12 maps to index 11. CheckedChanged is raised on any change of Checked,
		/// including one made from code. Setting the box from code therefore also rewrites cell 11
		/// and updates the visible reports.
		/// </summary>
		private void CheckBox12_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox12.Checked) {
				// The cell is written before the report grids are touched. If a visible report
				// grid has fewer than 12 columns and its indexer throws, cell 11 already reads
				// "Show" while that grid stays unchanged.
				CLTraItmRptDataGridView.CurrentRow.Cells[11].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[11].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[11].Visible = true;
			} else {
				// The same write-first order holds when hiding: cell 11 becomes "Hide" before
				// either report is checked for visibility.
				CLTraItmRptDataGridView.CurrentRow.Cells[11].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[11].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[11].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox13 maps to index 12. Every grid it touches needs at least 13 columns, or 13
		/// cells in the current row, for that index to exist.
		/// </summary>
		private void CheckBox13_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox13.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[12].Value = "Show";
				// Reading Visible is a plain property test on each call. The decision to update
				// therefore follows the form's state at the moment of the click, not when this
				// form was opened.
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[12].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[12].Visible = true;
			} else {
				CLTraItmRptDataGridView.CurrentRow.Cells[12].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[12].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[12].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox14 maps to index 13: 14 minus 1 gives cell 13 in the current row and column 13
		/// in each report grid.
		/// </summary>
		private void CheckBox14_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox14.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[13].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[13].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[13].Visible = true;
			} else {
				// Hiding a column that is already hidden leaves it hidden, so repeated unchecks
				// are harmless to the grids. The cell is simply rewritten with "Hide".
				CLTraItmRptDataGridView.CurrentRow.Cells[13].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[13].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[13].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox15 maps to index 14, the fifteenth column, following the same
		/// write-the-cell-then-update-visible-reports sequence.
		/// </summary>
		private void CheckBox15_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox15.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[14].Value = "Show";
				// Columns[14].Visible set to true only shows the column in this grid. The rows and
				// data bound to the report are not reloaded.
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[14].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[14].Visible = true;
			} else {
				CLTraItmRptDataGridView.CurrentRow.Cells[14].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[14].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[14].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox16 maps to index 15. The string written to the cell is always exactly "Show" or
		/// "Hide", with no other value produced here.
		/// </summary>
		private void CheckBox16_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox16.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[15].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[15].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[15].Visible = true;
			} else {
				// With the box cleared, "Hide" goes into cell 15 of whichever row is current now.
				// A different row selected earlier keeps its old value.
				CLTraItmRptDataGridView.CurrentRow.Cells[15].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[15].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[15].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox17 maps to index 16. Its effect on the reports depends only on the box state and
		/// each form's visibility, not on what cell 16 held before.
		/// </summary>
		private void CheckBox17_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox17.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[16].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[16].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[16].Visible = true;
			} else {
				// The prior content of cell 16 is overwritten without being read, so the box, not
				// the row, is the source of truth at the moment of the change.
				CLTraItmRptDataGridView.CurrentRow.Cells[16].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[16].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[16].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox18 maps to index 17: 18 minus 1 gives column 17, the eighteenth.
		/// </summary>
		private void CheckBox18_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox18.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[17].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[17].Visible = true;
				// The profit report is updated after the item report. If the first update throws,
				// this line is not reached for that click.
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[17].Visible = true;
			} else {
				CLTraItmRptDataGridView.CurrentRow.Cells[17].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[17].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[17].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox19 maps to index 18, the nineteenth column of each grid.
		/// </summary>
		private void CheckBox19_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox19.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[18].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[18].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[18].Visible = true;
			} else {
				// Hiding writes "Hide" to cell 18 before the visibility tests, keeping the same
				// order as the checked branch.
				CLTraItmRptDataGridView.CurrentRow.Cells[18].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[18].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[18].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox20 maps to index 19: 20 minus 1 gives cell 19 and column 19, the twentieth.
		/// </summary>
		private void CheckBox20_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox20.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[19].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[19].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[19].Visible = true;
			} else {
				// A report opened after this click will not pick up the change from this handler,
				// because only forms visible now are updated.
				CLTraItmRptDataGridView.CurrentRow.Cells[19].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[19].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[19].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox21 maps to index 20. Each grid needs at least 21 columns, or 21 cells in the
		/// current row.
		/// </summary>
		private void CheckBox21_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox21.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[20].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[20].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[20].Visible = true;
			} else {
				// The unchecked path mirrors the checked one exactly, differing only in the string
				// written and the false visibility flag.
				CLTraItmRptDataGridView.CurrentRow.Cells[20].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[20].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[20].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox22 maps to index 21, the twenty-second column.
		/// </summary>
		private void CheckBox22_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox22.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[21].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[21].Visible = true;
				// True here makes column 21 visible in the profit report's grid, matching the
				// "Show" just written to cell 21.
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[21].Visible = true;
			} else {
				CLTraItmRptDataGridView.CurrentRow.Cells[21].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[21].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[21].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox23 maps to index 22: 23 minus 1 gives cell and column 22.
		/// </summary>
		private void CheckBox23_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox23.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[22].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[22].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[22].Visible = true;
			} else {
				// Cell 22 of the current row gets "Hide", then each visible report hides its
				// column 22.
				CLTraItmRptDataGridView.CurrentRow.Cells[22].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[22].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[22].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox24 maps to index 23. Both reports address the column by position, so column
		/// order in TransactionsTBLDataGridView decides which field is shown or hidden.
		/// </summary>
		private void CheckBox24_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox24.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[23].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[23].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[23].Visible = true;
			} else {
				// Because the reports are addressed by position, reordering their columns would
				// make this box hide a different field than before.
				CLTraItmRptDataGridView.CurrentRow.Cells[23].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[23].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[23].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox25 maps to index 24, the twenty-fifth column.
		/// </summary>
		private void CheckBox25_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox25.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[24].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[24].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[24].Visible = true;
			} else {
				// "Hide" is stored in cell 24, and column 24 is hidden in each report form that is
				// visible at this moment.
				CLTraItmRptDataGridView.CurrentRow.Cells[24].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[24].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[24].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox26 maps to index 25: 26 minus 1 gives 25.
		/// </summary>
		private void CheckBox26_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox26.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[25].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[25].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[25].Visible = true;
			} else {
				// The current row's cell 25 records "Hide" even when neither report is open, so
				// the row can hold a state that no grid shows yet.
				CLTraItmRptDataGridView.CurrentRow.Cells[25].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[25].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[25].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox27 maps to index 26, the twenty-seventh column.
		/// </summary>
		private void CheckBox27_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox27.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[26].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[26].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[26].Visible = true;
			} else {
				// Unchecking stores "Hide" in cell 26, then hides column 26 on each visible
				// report.
				CLTraItmRptDataGridView.CurrentRow.Cells[26].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[26].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[26].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox28 maps to index 27. Each grid needs at least 28 columns, or 28 cells, at that
		/// position.
		/// </summary>
		private void CheckBox28_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox28.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[27].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[27].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[27].Visible = true;
			} else {
				// Cell 27 becomes "Hide" first, so the row reflects the cleared box even if a
				// later report update fails.
				CLTraItmRptDataGridView.CurrentRow.Cells[27].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[27].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[27].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox29 maps to index 28: 29 minus 1 gives the twenty-ninth column.
		/// </summary>
		private void CheckBox29_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox29.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[28].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[28].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[28].Visible = true;
			} else {
				// The same row-then-reports sequence applies here, writing "Hide" to cell 28.
				CLTraItmRptDataGridView.CurrentRow.Cells[28].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[28].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[28].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox30 maps to index 29, the thirtieth column of each grid.
		/// </summary>
		private void CheckBox30_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox30.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[29].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[29].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[29].Visible = true;
			} else {
				// Column 29 is hidden only on report forms whose Visible is true at this moment.
				CLTraItmRptDataGridView.CurrentRow.Cells[29].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[29].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[29].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox31 maps to index 30: 31 minus 1 gives 30.
		/// </summary>
		private void CheckBox31_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox31.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[30].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[30].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[30].Visible = true;
			} else {
				// "Hide" in cell 30 mirrors the cleared box for the current row.
				CLTraItmRptDataGridView.CurrentRow.Cells[30].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[30].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[30].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox32 maps to index 31, the thirty-second column.
		/// </summary>
		private void CheckBox32_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox32.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[31].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[31].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[31].Visible = true;
			} else {
				// Clearing the box writes "Hide" to cell 31 and hides column 31 on each visible
				// report.
				CLTraItmRptDataGridView.CurrentRow.Cells[31].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[31].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[31].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox33 maps to index 32. The row and both report grids need at least 33 cells or
		/// columns.
		/// </summary>
		private void CheckBox33_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox33.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[32].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[32].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[32].Visible = true;
			} else {
				// Cell 32 records "Hide" before the two report forms are checked for visibility.
				CLTraItmRptDataGridView.CurrentRow.Cells[32].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[32].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[32].Visible = false;
			}
		}

		/// <summary>
		/// CheckBox34 maps to index 33, the last index handled here. The current row needs 34 cells
		/// and each visible report grid needs 34 columns.
		/// </summary>
		private void CheckBox34_CheckedChanged(object sender, EventArgs e) {
			if (CheckBox34.Checked) {
				CLTraItmRptDataGridView.CurrentRow.Cells[33].Value = "Show";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[33].Visible = true;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[33].Visible = true;
			} else {
				// Unchecking the last box writes "Hide" to cell 33 and hides column 33 in each
				// visible report, following the same order as every handler above.
				CLTraItmRptDataGridView.CurrentRow.Cells[33].Value = "Hide";
				if (My.MyProject.Forms.ItemWiseTransactionReport.Visible) My.MyProject.Forms.ItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[33].Visible = false;
				if (My.MyProject.Forms.ProfitItemWiseTransactionReport.Visible) My.MyProject.Forms.ProfitItemWiseTransactionReport.TransactionsTBLDataGridView.Columns[33].Visible = false;
			}
		}
	}
}
