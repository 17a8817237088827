/*
 * Form whose constructor subscribes its empty Load handler and then builds a top-docked panel of
 * controls; clicking Print View reaches an empty handler.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class copy : Form
    {
        public copy()
        {
            Load += copy_Load;
            InitializeComponent();
        }

        private void copy_Load(object sender, EventArgs e)
        {
        }

        private void ShoprintBtn_Click(object sender, EventArgs e)
        {
        }
    }
}
