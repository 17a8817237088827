namespace DordaFen
{
    public partial class StockRptFrm : global::System.Windows.Forms.Form
    {
        public StockRptFrm()
        {
            Load += new global::System.EventHandler(StockRptFrm_Load);
            con = new global::System.Data.SqlClient.SqlConnection();
            cmd = new global::System.Data.SqlClient.SqlCommand();
            con250 = new global::System.Data.SqlClient.SqlConnection();
            cmd250 = new global::System.Data.SqlClient.SqlCommand();
            con251 = new global::System.Data.SqlClient.SqlConnection();
            cmd251 = new global::System.Data.SqlClient.SqlCommand();
            con252 = new global::System.Data.SqlClient.SqlConnection();
            cmd252 = new global::System.Data.SqlClient.SqlCommand();
            con253 = new global::System.Data.SqlClient.SqlConnection();
            cmd253 = new global::System.Data.SqlClient.SqlCommand();
            con26 = new global::System.Data.SqlClient.SqlConnection();
            cmd26 = new global::System.Data.SqlClient.SqlCommand();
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
