/*
 * Sets up a Windows Forms form. The constructor hooks the load handler, creates eleven SQL Server
 * connection and command pairs held in fields, and then builds the designer controls. Dispose
 * releases the component container before the base form cleans up.
 */
using DordaFen.My;
using System.Data.SqlClient;
namespace DordaFen
{
    public partial class TBFrm : System.Windows.Forms.Form
    {
        public TBFrm()
        {
            // Subscribed before InitializeComponent, so TBFrm_Load runs when the form first loads.
            Load += new System.EventHandler(TBFrm_Load);
            // Each connection is created without a connection string, and each command without
            // text or a connection; both must be set before any query runs.
            con250 = new System.Data.SqlClient.SqlConnection();
            cmd250 = new System.Data.SqlClient.SqlCommand();
            con251 = new System.Data.SqlClient.SqlConnection();
            cmd251 = new System.Data.SqlClient.SqlCommand();
            con252 = new System.Data.SqlClient.SqlConnection();
            cmd252 = new System.Data.SqlClient.SqlCommand();
            con253 = new System.Data.SqlClient.SqlConnection();
            cmd253 = new System.Data.SqlClient.SqlCommand();
            con254 = new System.Data.SqlClient.SqlConnection();
            cmd254 = new System.Data.SqlClient.SqlCommand();
            con260 = new System.Data.SqlClient.SqlConnection();
            cmd260 = new System.Data.SqlClient.SqlCommand();
            con261 = new System.Data.SqlClient.SqlConnection();
            cmd261 = new System.Data.SqlClient.SqlCommand();
            con262 = new System.Data.SqlClient.SqlConnection();
            cmd262 = new System.Data.SqlClient.SqlCommand();
            con = new System.Data.SqlClient.SqlConnection();
            cmd = new System.Data.SqlClient.SqlCommand();
            con2 = new System.Data.SqlClient.SqlConnection();
            cmd2 = new System.Data.SqlClient.SqlCommand();
            con21 = new System.Data.SqlClient.SqlConnection();
            cmd21 = new System.Data.SqlClient.SqlCommand();
            // Called last, so the SQL fields are already non-null while the controls are built.
            InitializeComponent();
        }

        //Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                // components may be null, and managed components are released only when disposing
                // is true.
                if (disposing && components != null)
                    components.Dispose();
            }
            finally
            {
                // Placed in finally so the base form is disposed even if releasing components
                // throws.
                base.Dispose(disposing);
            }
        }
    }
}
