namespace DordaFen {
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Update2Frm : global::System.Windows.Forms.Form {
        internal virtual global::DordaFen.DordaFenDBDataSet DordaFenDBDataSet { get; set; }

        internal virtual global::System.Windows.Forms.BindingSource AccountGroupHeadBindingSource { get; set; }

        internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.AccountGroupHeadTableAdapter AccountGroupHeadTableAdapter { get; set; }

        internal virtual global::System.Windows.Forms.DataGridView AccountGroupHeadDataGridView { get; set; }

        internal virtual global::System.Windows.Forms.TextBox GroupNameTextBox { get; set; }

        internal virtual global::System.Windows.Forms.BindingSource TaxHeadTblBindingSource { get; set; }

        internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter TaxHeadTblTableAdapter { get; set; }

        internal virtual global::System.Windows.Forms.DataGridView TaxHeadTblDataGridView { get; set; }

        internal virtual global::System.Windows.Forms.TextBox TaxSpecifcIDTextBox { get; set; }

        internal virtual global::System.Windows.Forms.BindingSource LedgerHeadTblBindingSource { get; set; }

        internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter LedgerHeadTblTableAdapter { get; set; }

        internal virtual global::System.Windows.Forms.DataGridView LedgerHeadTblDataGridView { get; set; }

        internal virtual global::System.Windows.Forms.TextBox LedDisplayNameTextBox { get; set; }

        internal virtual global::System.Windows.Forms.BindingSource SerialsTBLBindingSource { get; set; }

        internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.SerialsTBLTableAdapter SerialsTBLTableAdapter { get; set; }

        internal virtual global::System.Windows.Forms.DataGridView SerialsTBLDataGridView { get; set; }

        internal virtual global::System.Windows.Forms.BindingSource ItemHeadSettingsBindingSource { get; set; }

        internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadSettingsTableAdapter ItemHeadSettingsTableAdapter { get; set; }

        internal virtual global::System.Windows.Forms.DataGridView ItemHeadSettingsDataGridView { get; set; }

        internal virtual global::System.Windows.Forms.BindingSource SerialsLedTBLBindingSource { get; set; }

        internal virtual global::DordaFen.DordaFenDBDataSetTableAdapters.SerialsLedTBLTableAdapter SerialsLedTBLTableAdapter { get; set; }

        internal virtual global::System.Windows.Forms.DataGridView SerialsLedTBLDataGridView { get; set; }

        internal virtual global::System.Windows.Forms.TextBox LedNameTextBox { get; set; }
    }
}
