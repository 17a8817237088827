using System.Windows.Forms;

namespace DordaFen
{
    public partial class Login02 : Form
    {
        public Login02()
        {
            Load += new System.EventHandler(Login02_Load);
            Activated += new System.EventHandler(Login02_Activated);
            KeyDown += new KeyEventHandler(Login02_KeyDown);
            con128 = new System.Data.SqlClient.SqlConnection();
            cmd128 = new System.Data.SqlClient.SqlCommand();
            con129 = new System.Data.SqlClient.SqlConnection();
            cmd129 = new System.Data.SqlClient.SqlCommand();
            con130 = new System.Data.SqlClient.SqlConnection();
            cmd130 = new System.Data.SqlClient.SqlCommand();
            con131 = new System.Data.SqlClient.SqlConnection();
            cmd131 = new System.Data.SqlClient.SqlCommand();
            con132 = new System.Data.SqlClient.SqlConnection();
            cmd132 = new System.Data.SqlClient.SqlCommand();
            cndcon = new System.Data.SqlClient.SqlConnection();
            cndcmd = new System.Data.SqlClient.SqlCommand();
            InitializeComponent();
        }

        [global::System.Diagnostics.DebuggerNonUserCode()]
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
