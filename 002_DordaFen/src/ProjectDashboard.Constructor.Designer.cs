namespace DordaFen
{
    public partial class ProjectDashboard : global::System.Windows.Forms.Form
    {
        public ProjectDashboard()
        {
            this.Load += new global::System.EventHandler(this.ProjectDashboard_Load);
            this.KeyDown += new global::System.Windows.Forms.KeyEventHandler(this.ProjectDashboard_KeyDown);
            this.cndcon = new global::System.Data.SqlClient.SqlConnection();
            this.cndcmd = new global::System.Data.SqlClient.SqlCommand();
            this.con21 = new global::System.Data.SqlClient.SqlConnection();
            this.cmd21 = new global::System.Data.SqlClient.SqlCommand();
            this.con = new global::System.Data.SqlClient.SqlConnection();
            this.cmd = new global::System.Data.SqlClient.SqlCommand();
            this.InitializeComponent();
        }

        [global::System.Diagnostics.DebuggerNonUserCode]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && this.components != null)
                {
                    this.components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }
    }
}
