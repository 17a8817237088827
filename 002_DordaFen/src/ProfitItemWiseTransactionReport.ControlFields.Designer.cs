namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class ProfitItemWiseTransactionReport
    {
        internal virtual System.Windows.Forms.ComboBox ConditionCmb { get; set; }

        internal virtual System.Windows.Forms.ComboBox VoucherCmb { get; set; }

        internal virtual DordaFenDBDataSet DordaFenDBDataSet { get; set; }

        internal virtual DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter TransactionsTBLTableAdapter { get; set; }

        internal virtual System.Windows.Forms.ComboBox pvtemplatescmb { get; set; }

        internal virtual Microsoft.Reporting.WinForms.ReportViewer ReportViewer1 { get; set; }

        internal virtual System.Windows.Forms.Button Button3 { get; set; }

        internal virtual System.Windows.Forms.Panel Panel3 { get; set; }

        internal virtual System.Windows.Forms.Panel Panel9 { get; set; }

        internal virtual System.Windows.Forms.ContextMenuStrip ContextMenuStrip1 { get; set; }

        internal virtual System.Windows.Forms.ToolStripTextBox MVoucherNameToolStripTextBox { get; set; }

        internal virtual System.Windows.Forms.ToolStripTextBox MDateToolStripTextBox1 { get; set; }

        internal virtual System.Windows.Forms.ToolStripTextBox MDate2ToolStripTextBox1 { get; set; }

        internal virtual System.Windows.Forms.Button ContTitHead { get; set; }

        internal virtual System.Windows.Forms.ComboBox MOPCmb { get; set; }

        internal virtual System.Windows.Forms.ComboBox PartyCombo { get; set; }

        internal virtual System.Windows.Forms.BindingSource LedgerHeadTblBindingSource { get; set; }

        internal virtual DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter LedgerHeadTblTableAdapter { get; set; }

        internal virtual System.Windows.Forms.ComboBox EmployeeCmb { get; set; }

        internal virtual System.Windows.Forms.ComboBox UserCmb { get; set; }

        internal virtual DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter UserAcc2TableAdapter { get; set; }

        internal virtual System.Windows.Forms.ComboBox StatusCmb { get; set; }

        internal virtual System.Windows.Forms.ComboBox ItemCombo { get; set; }

        internal virtual DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter ItemHeadTblTableAdapter { get; set; }

        internal virtual System.Windows.Forms.ComboBox CategoryCmb { get; set; }

        internal virtual DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter CategoryHeadTableAdapter { get; set; }

        internal virtual System.Windows.Forms.ComboBox ManufactCmb { get; set; }

        internal virtual DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter ManufacturerTblTableAdapter { get; set; }

        internal virtual System.Windows.Forms.ComboBox TaxClassCmb { get; set; }

        internal virtual DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter TaxHeadTblTableAdapter { get; set; }

        internal virtual System.Windows.Forms.ComboBox Modeofitemcmb { get; set; }

        internal virtual System.Windows.Forms.Panel Panel11 { get; set; }

        internal virtual System.Windows.Forms.ComboBox TaxClassCombo { get; set; }

        internal virtual System.Windows.Forms.ComboBox ComboBox2 { get; set; }

        internal virtual System.Windows.Forms.ComboBox CategoryCombo { get; set; }

        internal virtual System.Windows.Forms.ComboBox PartyCmb { get; set; }

        internal virtual System.Windows.Forms.ComboBox StatusCombo { get; set; }

        internal virtual System.Windows.Forms.ComboBox ComboBox3 { get; set; }

        internal virtual System.Windows.Forms.ComboBox ComboBox5 { get; set; }

        internal virtual System.Windows.Forms.ComboBox EmployeeConsoleCmb { get; set; }

        internal virtual System.Windows.Forms.BindingSource LedgerHeadTblBindingSource1 { get; set; }

        internal virtual System.Windows.Forms.Button itemselection1 { get; set; }

        internal virtual System.Windows.Forms.ComboBox SectionCmb { get; set; }

        internal virtual System.Windows.Forms.ComboBox Secton2cmb { get; set; }

        internal virtual System.Windows.Forms.ComboBox PriceListCmb { get; set; }

        internal virtual System.Windows.Forms.ComboBox priselistcmb2 { get; set; }

        internal virtual System.Windows.Forms.DataGridView TransactionsTBLDataGridView { get; set; }

        internal virtual System.Windows.Forms.Panel Panel12 { get; set; }
    }
}
