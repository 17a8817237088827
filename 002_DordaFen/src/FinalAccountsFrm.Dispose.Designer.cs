using System;
using System.Data.SqlClient;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class FinalAccountsFrm : Form
    {
        public FinalAccountsFrm()
        {
            Load += new EventHandler(TrialBalanceFrm_Load);
            Activated += new EventHandler(TrialBalanceFrm_Activated);
            con250 = new SqlConnection();
            cmd250 = new SqlCommand();
            con251 = new SqlConnection();
            cmd251 = new SqlCommand();
            con252 = new SqlConnection();
            cmd252 = new SqlCommand();
            con253 = new SqlConnection();
            cmd253 = new SqlCommand();
            con254 = new SqlConnection();
            cmd254 = new SqlCommand();
            con = new SqlConnection();
            cmd = new SqlCommand();
            con21 = new SqlConnection();
            cmd21 = new SqlCommand();
            InitializeComponent();
        }

        //Form overrides dispose to clean up the component list.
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
