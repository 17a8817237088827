/*
 * Lets the user drag the form by Panel2 and pick a held transaction from the grid to reopen in
 * MainTransaction2. Button1 copies the selected row's fourth cell into that form, sets its
 * HoldTempTxt to "Unhold", enables its LoadClickTimer and closes this form.
 */
using DordaFen.My;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;
using System;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class UnHoldFrm
    {
        #region  Mouse Drag 
        /// <summary>
        /// While drag is set, the form keeps the offset captured on mouse down; cursor X 500 with
        /// mousex 40 puts Left at 460.
        /// </summary>
        private void Panel2_MouseMove(object sender, MouseEventArgs e)
        {
            if (drag)
            {
                this.Top = Cursor.Position.Y - mousey;
                this.Left = Cursor.Position.X - mousex;
            }
        }

        private void Panel2_MouseDown(object sender, MouseEventArgs e)
        {
            drag = true;
            // Storing the cursor offset from the form's corner keeps the form from jumping under
            // the pointer when moving starts.
            mousex = System.Convert.ToInt32(Cursor.Position.X - this.Left);
            mousey = System.Convert.ToInt32(Cursor.Position.Y - this.Top);
        }

        private void Panel2_MouseUp(object sender, MouseEventArgs e)
        {
            drag = false;
            this.Refresh();
        }
        #endregion

        private void TransactionsTBLBindingNavigatorSaveItem_Click(object sender, EventArgs e)
        {
        }

        private void TransactionSingleTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        private void TransactionSingleTBLDataGridView_CellEnter(object sender, DataGridViewCellEventArgs e)
        {
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            // With MainTransaction2 hidden or no row selected, the click does nothing and this
            // form stays open.
            if (MyProject.Forms.MainTransaction2.Visible && TransactionSingleTBLDataGridView.CurrentRow != null)
            {
                MyProject.Forms.MainTransaction2.VcNoTxt.Text = Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[3].Value);
                MyProject.Forms.MainTransaction2.HoldTempTxt.Text = "Unhold";
                // Both text boxes are filled before the timer is enabled.
                MyProject.Forms.MainTransaction2.LoadClickTimer.Enabled = true;
                Close();
            }
        }

        private void Button4_Click(object sender, EventArgs e)
        {
            Close();
        }

        private void UnHoldFrm_Activated(object sender, EventArgs e)
        {
            // Each activation stretches the shape to cover the whole form at its current size.
            RectangleShape2.Width = Width;
            RectangleShape2.Height = Height;
            RectangleShape2.Left = 0;
            RectangleShape2.Top = 0;
        }
    }
}
