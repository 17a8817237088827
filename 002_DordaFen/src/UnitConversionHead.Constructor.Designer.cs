namespace DordaFen
{
    public partial class UnitConversionHead
    {
        public UnitConversionHead()
        {
            Load += UnitConversionHead_Load;
            Activated += UnitConversionHead_Activated;
            con20 = new System.Data.SqlClient.SqlConnection();
            cmd20 = new System.Data.SqlClient.SqlCommand();
            con21 = new System.Data.SqlClient.SqlConnection();
            cmd21 = new System.Data.SqlClient.SqlCommand();
            con22 = new System.Data.SqlClient.SqlConnection();
            cmd22 = new System.Data.SqlClient.SqlCommand();
            con23 = new System.Data.SqlClient.SqlConnection();
            cmd23 = new System.Data.SqlClient.SqlCommand();
            InitializeComponent();
        }

        [System.Diagnostics.DebuggerNonUserCode]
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
    }
}
