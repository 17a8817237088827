/*
 * Defines a report form whose constructor hooks its load handler and creates two unopened SQL
 * connection and command pairs before building its controls, while Dispose releases designer
 * components and then the form itself.
 */
using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Data.SqlClient;
using System.Diagnostics;
using System.Windows.Forms;
using Microsoft.Reporting.WinForms;

namespace DordaFen
{
public partial class RebateAnalysisReport : System.Windows.Forms.Form
{
    public RebateAnalysisReport()
    {
        // ItemWiseTransactionReport_Load runs when the form first loads, after the constructor has
        // finished.
        Load += new System.EventHandler(ItemWiseTransactionReport_Load);
        con21 = new System.Data.SqlClient.SqlConnection();
        cmd21 = new System.Data.SqlClient.SqlCommand();
        conRT = new System.Data.SqlClient.SqlConnection();
        cmdRT = new System.Data.SqlClient.SqlCommand();
        InitializeComponent();
    }
    [DebuggerNonUserCode()]
    protected override void Dispose(bool disposing)
    {
        try
        {
            // The null check skips disposal when no designer components were created.
            if (disposing && components != null)
                components.Dispose();
        }
        finally
        {
            // Placing this in finally makes base disposal run even if disposing components throws.
            base.Dispose(disposing);
        }
    }
}
}
