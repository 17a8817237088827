using System;
using System.Diagnostics;
using System.Windows.Forms;
using System.Data.SqlClient;

namespace DordaFen
{
	public partial class PandL : Form
	{
		public PandL()
		{
			this.Load += new System.EventHandler(PandL_Load);

			this.con = new SqlConnection();
			this.cmd = new SqlCommand();
			this.con3 = new SqlConnection();
			this.cmd3 = new SqlCommand();
			this.con260 = new SqlConnection();
			this.cmd260 = new SqlCommand();
			this.con261 = new SqlConnection();
			this.cmd261 = new SqlCommand();
			this.con250 = new SqlConnection();
			this.cmd250 = new SqlCommand();
			this.con250o = new SqlConnection();
			this.cmd250o = new SqlCommand();
			this.con251 = new SqlConnection();
			this.cmd251 = new SqlCommand();
			this.con251o = new SqlConnection();
			this.cmd251o = new SqlCommand();
			this.con252 = new SqlConnection();
			this.cmd252 = new SqlCommand();
			this.con252o = new SqlConnection();
			this.cmd252o = new SqlCommand();
			this.con253 = new SqlConnection();
			this.cmd253 = new SqlCommand();
			this.con253o = new SqlConnection();
			this.cmd253o = new SqlCommand();
			this.con254 = new SqlConnection();
			this.cmd254 = new SqlCommand();
			this.con254o = new SqlConnection();
			this.cmd254o = new SqlCommand();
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
				base.Dispose(disposing);
			}
		}
	}
}
