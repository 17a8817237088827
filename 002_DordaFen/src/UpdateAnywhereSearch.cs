/*
 * Rebuilds a combined search text for each loaded item row and saves it. Load fills the item
 * table, then the update button walks every row, joins the bound name, code, barcode and
 * description with spaces, writes it into the grid's fifth column, saves and closes.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic;

namespace DordaFen
{

    public partial class UpdateAnywhereSearch
    {
        private void ItemHeadTblBindingNavigatorSaveItem_Click(object sender, EventArgs e)
        {
            this.Validate();
            this.ItemHeadTblBindingSource.EndEdit();
            this.TableAdapterManager.UpdateAll(this.DordaFenDBDataSet);
        }

        private void UpdateAnywhereSearch_Load(object sender, EventArgs e)
        {
            // The connection string is copied from another form's text box and must be set before
            // Fill uses the connection.
            ItemHeadTblTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            this.ItemHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.ItemHeadTbl);
        }

        private void UpdateBtn_Click(object sender, EventArgs e)
        {
            this.Cursor = Cursors.WaitCursor;
            UpdateBtn.Enabled = false;
            int IRTCount = ItemHeadTblDataGridView.RowCount + 1;
            ItemHeadTblBindingSource.MoveFirst();
            // The bound adds 1 and then subtracts 1, so the loop runs once per grid row: 3 rows
            // give i = 1 to 3, and 0 rows give no passes.
            for (int i = 1, loopTo = (int)Math.Round(Conversion.Val(IRTCount) - 1d); i <= loopTo; i++)
            {
                // The text boxes are bound to the same binding source, so after each MoveNext they
                // show the new current row.
                string searchString = ItemNameTextBox.Text + " " + ItemCodeTextBox.Text + " " + ItemBarcodeTextBox.Text + " " + ItemDescriptionTextBox.Text;
                // Index 4 is the fifth column, which is bound to ItemAnywareSearch.
                this.ItemHeadTblDataGridView.CurrentRow.Cells[4].Value = searchString;
                ItemHeadTblBindingSource.MoveNext();
            }
            // Validate and EndEdit commit the pending cell edit before UpdateAll writes the
            // changes.
            this.Validate();
            this.ItemHeadTblBindingSource.EndEdit();
            this.TableAdapterManager.UpdateAll(this.DordaFenDBDataSet);
            this.Cursor = Cursors.Default;
            Interaction.MsgBox("Updated");
            UpdateBtn.Enabled = true;
            this.Close();
        }
    }
}
