/*
 * Backs a Windows Forms window that opens connections to SQL Server. The constructor attaches the
 * form's Load, Activated, KeyDown and Closed handlers, then builds the database objects before the
 * designer layout runs. Dispose releases designer components first and the base form last.
 */
using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Data.SqlClient;
using System.Diagnostics;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class Journalfrm3 : Form
    {
        public Journalfrm3()
        {
            base.Load += new EventHandler(this.Journalfrm3_Load);
            base.Activated += new EventHandler(this.Journalfrm3_Activated);
            base.KeyDown += new KeyEventHandler(this.Journalfrm3_KeyDown);
            base.Closed += new EventHandler(this.Journalfrm3_Closed);
            // The connection string is read once, from the main MDI form's text box, so it must be
            // filled before this form is built; later edits there do not reach these four
            // connections.
            this.connection3 = new SqlConnection(My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
            this.connection4 = new SqlConnection(My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
            this.connection5 = new SqlConnection(My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
            this.connectionAM = new SqlConnection(My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
            // These connection and command pairs start with no connection string, so one must be
            // assigned before they are opened.
            this.con1 = new SqlConnection();
            this.cmd1 = new SqlCommand();
            this.con2 = new SqlConnection();
            this.cmd2 = new SqlCommand();
            this.con3 = new SqlConnection();
            this.cmd3 = new SqlCommand();
            this.con15 = new SqlConnection();
            this.cmd15 = new SqlCommand();
            this.con16 = new SqlConnection();
            this.cmd16 = new SqlCommand();
            this.con23 = new SqlConnection();
            this.cmd23 = new SqlCommand();
            this.con6 = new SqlConnection();
            this.cmd6 = new SqlCommand();
            this.cndcon = new SqlConnection();
            this.cndcmd = new SqlCommand();
            this.InitializeComponent();
        }

        [DebuggerNonUserCode]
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
                // Being in finally, the base form is disposed even if disposing the components
                // throws.
                base.Dispose(disposing);
            }
        }
    }
}
