using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
namespace DordaFen
{
    [DesignerGenerated()]
    public partial class RecPayPartyFrm : Form
    {

        private System.ComponentModel.IContainer components;

        private System.Data.SqlClient.SqlConnection con1;

        private System.Data.SqlClient.SqlCommand cmd1;

        private System.Data.SqlClient.SqlConnection con2;

        private System.Data.SqlClient.SqlCommand cmd2;

        private System.Data.SqlClient.SqlConnection con3;
        private System.Data.SqlClient.SqlCommand cmd3;
        private System.Data.SqlClient.SqlConnection con4;

        private System.Data.SqlClient.SqlCommand cmd4;

        private System.Data.SqlClient.SqlConnection con5;
        private System.Data.SqlClient.SqlCommand cmd5;

        private System.Data.SqlClient.SqlConnection con6;

        private System.Data.SqlClient.SqlCommand cmd6;

        private System.Data.SqlClient.SqlConnection con7;

        private System.Data.SqlClient.SqlCommand cmd7;

        private System.Data.SqlClient.SqlConnection con;


        private System.Data.SqlClient.SqlCommand cmd;

        private System.Data.SqlClient.SqlConnection con15;

        private System.Data.SqlClient.SqlCommand cmd15;

        private System.Data.SqlClient.SqlConnection con16;

        private System.Data.SqlClient.SqlCommand cmd16;

        private System.Data.SqlClient.SqlConnection con23;

        private System.Data.SqlClient.SqlCommand cmd23;

        private System.Data.SqlClient.SqlConnection con18;

        private System.Data.SqlClient.SqlCommand cmd18;

        private System.Data.SqlClient.SqlConnection con19;

        private System.Data.SqlClient.SqlCommand cmd19;

        private System.Data.SqlClient.SqlConnection cndcon;

        private System.Data.SqlClient.SqlCommand cndcmd;
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components is object)
                    components.Dispose();
            }

            finally
            {
                base.Dispose(disposing);
            }
        }

        public RecPayPartyFrm()
        {
            this.Load += RecPayFrm_Load;
            this.Activated += RecPayFrm_Activated;
            this.Closed += RecPayFrm_Closed;
            this.KeyDown += RecPayFrm_KeyDown;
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
