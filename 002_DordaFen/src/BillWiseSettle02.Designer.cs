#pragma warning disable CA1001, CA1001

namespace DordaFen {
    public partial class BillWiseSettle02 : global::System.Windows.Forms.Form {

        public BillWiseSettle02()
        {
            this.Load += new global::System.EventHandler(this.BillWiseSettle02_Load);
            this.Activated += new global::System.EventHandler(this.BillWiseSettle02_Activated);
            this.con = new global::System.Data.SqlClient.SqlConnection();
            this.cmd = new global::System.Data.SqlClient.SqlCommand();
            this.con2 = new global::System.Data.SqlClient.SqlConnection();
            this.cmd2 = new global::System.Data.SqlClient.SqlCommand();
            this.con5 = new global::System.Data.SqlClient.SqlConnection();
            this.cmd5 = new global::System.Data.SqlClient.SqlCommand();
            InitializeComponent();
        }

        //Form overrides dispose to clean up the component list.
        [global::System.Diagnostics.DebuggerNonUserCode()]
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
                base.Dispose(disposing);
            }
        }
    }
}
