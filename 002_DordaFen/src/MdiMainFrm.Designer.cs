using System;
using System.Data.SqlClient;
using System.Diagnostics;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class MdiMainFrm : Form
    {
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
                base.Dispose(disposing);
            }
        }

        public MdiMainFrm()
        {
            this.Load += new System.EventHandler(MdiMainFrm_Load);
            this.Closed += new System.EventHandler(MdiMainFrm_Closed);
            this.Activated += new System.EventHandler(MdiMainFrm_Activated);
            this.CausesValidationChanged += new System.EventHandler(MdiMainFrm_CausesValidationChanged);
            this.KeyDown += new System.Windows.Forms.KeyEventHandler(MdiMainFrm_KeyDown);
            cndcon = new SqlConnection();
            cndcmd = new SqlCommand();
            con20 = new SqlConnection();
            cmd20 = new SqlCommand();
            con21 = new SqlConnection();
            cmd21 = new SqlCommand();
            con22 = new SqlConnection();
            cmd22 = new SqlCommand();
            InitializeComponent();
        }
    }
}
