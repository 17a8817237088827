/*
 * Sets up the SMS settings form: the constructor hooks its Load and Activated handlers and builds
 * its SQL connection and command objects before InitializeComponent, and Dispose releases designer
 * components.
 */
using System.Diagnostics;
using System.Windows.Forms;
using Microsoft.VisualBasic;

namespace DordaFen
{
	public partial class SMSSettingFrm : System.Windows.Forms.Form
	{

		public SMSSettingFrm()
		{
			Load += SMSSettingFrm_Load;
			Activated += SMSSettingFrm_Activated;

			con = new System.Data.SqlClient.SqlConnection();
			cmd = new System.Data.SqlClient.SqlCommand();
			// The connection string is read from Form1's DTConText text once, at construction.
			connection3 = new System.Data.SqlClient.SqlConnection(My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True");
			InitializeComponent();
		}

		//Form overrides dispose to clean up the component list.
		[DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			try
			{
				if (disposing && components != null)
					components.Dispose();
			}
			finally
			{
				// Runs in finally, so base disposal happens even if disposing components throws.
				base.Dispose(disposing);
			}
		}
	}
}
