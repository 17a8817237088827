using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Data.SqlClient;
using System.Diagnostics;
using System.Net.Mail;
using System.Windows.Forms;

namespace DordaFen
   {
    public partial class NewItemFrm:System.Windows.Forms.Form
    {
        public NewItemFrm()
        {
        	this.Load += new System.EventHandler(this.NewItemFrm_Load);
        	this.KeyDown += new System.Windows.Forms.KeyEventHandler(this.NewItemFrm_KeyDown);
        	this.Activated += new System.EventHandler(this.NewItemFrm_Activated);
        	
        	this.conu = new System.Data.SqlClient.SqlConnection();
        	this.cmdu = new System.Data.SqlClient.SqlCommand();
        	this.con = new System.Data.SqlClient.SqlConnection();
        	this.cmd = new System.Data.SqlClient.SqlCommand();
        	this.con2 = new System.Data.SqlClient.SqlConnection();
        	this.cmd2 = new System.Data.SqlClient.SqlCommand();
        	this.con3 = new System.Data.SqlClient.SqlConnection();
        	this.cmd3 = new System.Data.SqlClient.SqlCommand();
        	this.con31 = new System.Data.SqlClient.SqlConnection();
        	this.cmd31 = new System.Data.SqlClient.SqlCommand();
        	this.con21 = new System.Data.SqlClient.SqlConnection();
        	this.cmd21 = new System.Data.SqlClient.SqlCommand();
        	this.con372 = new System.Data.SqlClient.SqlConnection();
        	this.cmd372 = new System.Data.SqlClient.SqlCommand();
        	this.con373 = new System.Data.SqlClient.SqlConnection();
        	this.cmd373 = new System.Data.SqlClient.SqlCommand();
        	this.conc = new System.Data.SqlClient.SqlConnection();
        	this.cmdc = new System.Data.SqlClient.SqlCommand();
        	this.InitializeComponent();
        }
        //Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try {
                if (disposing && components != null) {
                    components.Dispose();
                }
            } finally {
                base.Dispose(disposing);
            }
        }
    }
}
