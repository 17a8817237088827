using System;
using Microsoft.VisualBasic.CompilerServices;
namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class PurchaseProcessDashboard : global::System.Windows.Forms.Form
    {
        private global::System.Windows.Forms.DataGridView _TransactionSingleTBLDataGridView;
        internal virtual global::System.Windows.Forms.DataGridView TransactionSingleTBLDataGridView { get => _TransactionSingleTBLDataGridView; set => _TransactionSingleTBLDataGridView = value; }

        private global::System.Windows.Forms.Panel _transactionpnl;
        internal virtual global::System.Windows.Forms.Panel transactionpnl { get => _transactionpnl; set => _transactionpnl = value; }

        private global::System.Windows.Forms.Panel _journalpnl;
        internal virtual global::System.Windows.Forms.Panel journalpnl { get => _journalpnl; set => _journalpnl = value; }

        private global::System.Windows.Forms.DataGridView _LedgerMainTBLDataGridView;
        internal virtual global::System.Windows.Forms.DataGridView LedgerMainTBLDataGridView { get => _LedgerMainTBLDataGridView; set => _LedgerMainTBLDataGridView = value; }

        
        private void Button2_Click(object sender, EventArgs e)
        {

            if (transactionpnl.Visible)
            {
                My.MyProject.Forms.AttachDocFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.AttachDocFrm.HeadTxt.Text = "Transactions";
                My.MyProject.Forms.AttachDocFrm.DocNameTxt.Text = Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[2].Value);
                My.MyProject.Forms.AttachDocFrm.DocNoTxt.Text = Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[3].Value);
                My.MyProject.Forms.AttachDocFrm.Show();
            }

            if (journalpnl.Visible)
            {
                My.MyProject.Forms.AttachDocFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.AttachDocFrm.HeadTxt.Text = "Transactions";
                My.MyProject.Forms.AttachDocFrm.DocNameTxt.Text = Conversions.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[1].Value);
                My.MyProject.Forms.AttachDocFrm.DocNoTxt.Text = Conversions.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[2].Value);
                My.MyProject.Forms.AttachDocFrm.Show();
            }
        }

        private void refreshBtn_Click(object sender, EventArgs e)
        {
            Controls.Clear();
            InitializeComponent();
            SalesProcessDashboard_Load(e, e);
        }
    }
}
