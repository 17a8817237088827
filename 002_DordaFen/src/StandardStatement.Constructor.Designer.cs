using System;
using System.ComponentModel;
using System.Data.SqlClient;
using System.Windows.Forms;

namespace DordaFen
{
	public partial class StandardStatement : System.Windows.Forms.Form
	{
		
#region "Windows Form Designer generated code "
	public StandardStatement() : base()
	{
		Load += new System.EventHandler(AccountHeadRptFrm_Load);
		this.KeyDown += new System.Windows.Forms.KeyEventHandler(AccountHeadRptFrm_KeyDown);
	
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
			con = new System.Data.SqlClient.SqlConnection();
			cmd = new System.Data.SqlClient.SqlCommand();
			con2 = new System.Data.SqlClient.SqlConnection();
			cmd2 = new System.Data.SqlClient.SqlCommand();

	//This call is required by the Windows Form Designer.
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
#endregion
} //Class
} //Namespace
