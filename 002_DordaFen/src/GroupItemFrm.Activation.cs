/*
 * On each activation of the form, stretches RectangleShape2 to the form's size and pins it to the
 * top-left corner.
 */
using System;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;

namespace DordaFen
{
    public partial class GroupItemFrm : System.Windows.Forms.Form
    {
        private void GroupItemFrm_Activated(object sender, EventArgs e)
        {
            // The form's Width and Height include its border and title bar, so this size is not
            // the client area size.
            RectangleShape2.Width = Width;
            RectangleShape2.Height = Height;
            RectangleShape2.Left = 0;
            RectangleShape2.Top = 0;
        }
    }
}
