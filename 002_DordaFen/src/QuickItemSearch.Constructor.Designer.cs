using System.Windows.Forms;

namespace DordaFen;

public partial class QuickItemSearch : Form
{
	[System.Diagnostics.DebuggerNonUserCode]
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

	public QuickItemSearch()
	{
		Load += QuickItemSearch_Load;
		Activated += QuickItemSearch_Activated;
		KeyDown += QuickItemSearch_KeyDown;
		con23 = new System.Data.SqlClient.SqlConnection();
		cmd23 = new System.Data.SqlClient.SqlCommand();
		con24 = new System.Data.SqlClient.SqlConnection();
		cmd24 = new System.Data.SqlClient.SqlCommand();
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
		con255 = new System.Data.SqlClient.SqlConnection();
		cmd255 = new System.Data.SqlClient.SqlCommand();
		con256 = new System.Data.SqlClient.SqlConnection();
		cmd256 = new System.Data.SqlClient.SqlCommand();
		con257 = new System.Data.SqlClient.SqlConnection();
		cmd257 = new System.Data.SqlClient.SqlCommand();
		con258 = new System.Data.SqlClient.SqlConnection();
		cmd258 = new System.Data.SqlClient.SqlCommand();
		con259 = new System.Data.SqlClient.SqlConnection();
		cmd259 = new System.Data.SqlClient.SqlCommand();
		con21 = new System.Data.SqlClient.SqlConnection();
		cmd21 = new System.Data.SqlClient.SqlCommand();
		InitializeComponent();
	}
}
