using System;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class NewProperty : Form
    {
        public NewProperty()
        {
            Load += new EventHandler(NewItemFrm_Load);
            KeyDown += new KeyEventHandler(NewItemFrm_KeyDown);
            Activated += new EventHandler(NewItemFrm_Activated);
            con = new System.Data.SqlClient.SqlConnection();
            cmd = new System.Data.SqlClient.SqlCommand();
            con2 = new System.Data.SqlClient.SqlConnection();
            cmd2 = new System.Data.SqlClient.SqlCommand();
            con3 = new System.Data.SqlClient.SqlConnection();
            cmd3 = new System.Data.SqlClient.SqlCommand();
            con31 = new System.Data.SqlClient.SqlConnection();
            cmd31 = new System.Data.SqlClient.SqlCommand();
            con21 = new System.Data.SqlClient.SqlConnection();
            cmd21 = new System.Data.SqlClient.SqlCommand();
            con372 = new System.Data.SqlClient.SqlConnection();
            cmd372 = new System.Data.SqlClient.SqlCommand();
            con373 = new System.Data.SqlClient.SqlConnection();
            cmd373 = new System.Data.SqlClient.SqlCommand();
            InitializeComponent();
        }

        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                    components.Dispose();
            }
            finally
            {
                base.Dispose(disposing);
            }
        }
    }
}
