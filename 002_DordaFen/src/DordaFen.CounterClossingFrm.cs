using System;
using System.Data.SqlClient;
using System.Diagnostics;
using System.Windows.Forms;

namespace DordaFen
{
	public partial class CounterClossingFrm : Form
	{
		public CounterClossingFrm()
		{
			// The Load event is bound to AccountHeadRptFrm_Load before InitializeComponent runs,
			// so the handler fires when the form is first shown.
			base.Load += new EventHandler(AccountHeadRptFrm_Load);
			// Each connection and command is created empty, with no connection string or command
			// text, and must be configured before use.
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
			con2 = new SqlConnection();
			cmd2 = new SqlCommand();
			connectionAM = new SqlConnection();
			commandAM = new SqlCommand();
			InitializeComponent();
		}

		[DebuggerNonUserCode]
		protected override void Dispose(bool disposing)
		{
			try
			{
				// components is checked for null because it may never have been assigned.
				if (disposing && components != null)
				{
					components.Dispose();
				}
			}
			finally
			{
				// Runs in finally so the base form is disposed even if component disposal throws.
				base.Dispose(disposing);
			}
		}
	}
}
