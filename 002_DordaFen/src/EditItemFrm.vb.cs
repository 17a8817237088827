/*
 * Builds the item-editing form. The constructor subscribes load, key and activation handlers,
 * creates six SQL connection and command pairs, then builds the controls. Dispose releases the
 * designer components before disposing the base form.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Data.SqlClient;
using System.Diagnostics;
using System.Windows.Forms;

namespace DordaFen
{
    [DesignerGenerated()]
    public partial class EditItemFrm : System.Windows.Forms.Form
    {

        public EditItemFrm()
        {
            Load += new EventHandler(NewItemFrm_Load);
            this.KeyDown += new KeyEventHandler(NewItemFrm_KeyDown);
            Activated += new EventHandler(NewItemFrm_Activated);
            // Each connection is created without a connection string, so it must be given one
            // before it can be opened.
            con23 = new SqlConnection();
            cmd23 = new SqlCommand();
            con = new SqlConnection();
            cmd = new SqlCommand();
            con21 = new SqlConnection();
            cmd21 = new SqlCommand();
            con2 = new SqlConnection();
            cmd2 = new SqlCommand();
            con3 = new SqlConnection();
            cmd3 = new SqlCommand();
            con31 = new SqlConnection();
            cmd31 = new SqlCommand();
            InitializeComponent();
        }

        // Form overrides dispose to clean up the component list.
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                // Sits in finally so the base form is still disposed even if releasing the
                // components throws.
                base.Dispose(disposing);
            }
        }
    }
}
