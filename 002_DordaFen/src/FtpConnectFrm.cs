/*
 * The constructor subscribes the Load handler, which fills the FTP table, and then builds the
 * designer controls.
 */
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class FtpConnectFrm : System.Windows.Forms.Form
    {

        public FtpConnectFrm()
        {
            Load += FtpConnectFrm_Load;
            InitializeComponent();
        }


    }
}
