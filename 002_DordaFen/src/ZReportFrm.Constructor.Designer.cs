using System;
using System.Diagnostics;
using System.Windows.Forms;

namespace DordaFen;

public partial class ZReportFrm : Form
{
    public ZReportFrm()
    {
        Load += new EventHandler(ZReportPOS_Load);
        Activated += new EventHandler(ZReportFrm_Activated);
        conRT = new System.Data.SqlClient.SqlConnection();
        cmdRT = new System.Data.SqlClient.SqlCommand();
        InitializeComponent();
    }

    [DebuggerNonUserCode]
    protected override void Dispose(bool disposing)
    {
        try
        {
            if (disposing && components is not null)
                components.Dispose();
        }
        finally
        {
            base.Dispose(disposing);
        }
    }
}
