#pragma warning disable 1591

namespace DordaFen
{
    public partial class RecPayFrm : System.Windows.Forms.Form
    {
        //Form overrides dispose to clean up the component list.
        [global::System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components is object)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        public RecPayFrm()
        {
            Load += RecPayFrm_Load;
            Activated += RecPayFrm_Activated;
            Closed += RecPayFrm_Closed;
            KeyDown += RecPayFrm_KeyDown;
            con1 = new System.Data.SqlClient.SqlConnection();
            cmd1 = new System.Data.SqlClient.SqlCommand();
            con2 = new System.Data.SqlClient.SqlConnection();
            cmd2 = new System.Data.SqlClient.SqlCommand();
            con3 = new System.Data.SqlClient.SqlConnection();
            cmd3 = new System.Data.SqlClient.SqlCommand();
            con4 = new System.Data.SqlClient.SqlConnection();
            cmd4 = new System.Data.SqlClient.SqlCommand();
            con5 = new System.Data.SqlClient.SqlConnection();
            cmd5 = new System.Data.SqlClient.SqlCommand();
            con6 = new System.Data.SqlClient.SqlConnection();
            cmd6 = new System.Data.SqlClient.SqlCommand();
            con7 = new System.Data.SqlClient.SqlConnection();
            cmd7 = new System.Data.SqlClient.SqlCommand();
            con = new System.Data.SqlClient.SqlConnection();
            cmd = new System.Data.SqlClient.SqlCommand();
            con15 = new System.Data.SqlClient.SqlConnection();
            cmd15 = new System.Data.SqlClient.SqlCommand();
            con16 = new System.Data.SqlClient.SqlConnection();
            cmd16 = new System.Data.SqlClient.SqlCommand();
            con23 = new System.Data.SqlClient.SqlConnection();
            cmd23 = new System.Data.SqlClient.SqlCommand();
            con18 = new System.Data.SqlClient.SqlConnection();
            cmd18 = new System.Data.SqlClient.SqlCommand();
            con19 = new System.Data.SqlClient.SqlConnection();
            cmd19 = new System.Data.SqlClient.SqlCommand();
            cndcon = new System.Data.SqlClient.SqlConnection();
            cndcmd = new System.Data.SqlClient.SqlCommand();
            InitializeComponent();
        }
    }
}
