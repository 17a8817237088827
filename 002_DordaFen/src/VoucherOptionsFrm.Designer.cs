namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class VoucherOptionsFrm : System.Windows.Forms.Form
    {
        // Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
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

        // Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        internal System.Windows.Forms.TabControl TabControl1;
        internal System.Windows.Forms.TabPage TabPage2;
        internal DordaFenDBDataSet DordaFenDBDataSet;
        internal System.Windows.Forms.BindingSource VoucherSettingTBLBindingSource;
        internal DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter VoucherSettingTBLTableAdapter;
        internal DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager;
        internal System.Windows.Forms.BindingNavigator VoucherSettingTBLBindingNavigator;
        internal System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem;
        internal System.Windows.Forms.ToolStripLabel BindingNavigatorCountItem;
        internal System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem;
        internal System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem;
        internal System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem;
        internal System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator;
        internal System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem;
        internal System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1;
        internal System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem;
        internal System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem;
        internal System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2;
        internal System.Windows.Forms.ToolStripButton VoucherSettingTBLBindingNavigatorSaveItem;
        internal System.Windows.Forms.TextBox VcSetIDTextBox;
        internal System.Windows.Forms.TextBox VoucherTypeTextBox;
        internal System.Windows.Forms.TextBox VoucherNameTextBox;
        internal System.Windows.Forms.TabPage TabPage3;
        internal System.Windows.Forms.TextBox ZeroValueItemEntryTextBox;
        internal System.Windows.Forms.TabPage TabPage4;
        internal System.Windows.Forms.TextBox RestrictRePrintTextBox;
        internal System.Windows.Forms.TextBox SMSActionTextBox;
        internal System.Windows.Forms.TextBox SMSTextTextBox;
        internal System.Windows.Forms.TextBox PartySelectionTextBox;
        internal System.Windows.Forms.BindingSource LedgerHeadTblBindingSource;
        internal DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter LedgerHeadTblTableAdapter;
        internal System.Windows.Forms.ComboBox BillDiscountComboBox;
        internal System.Windows.Forms.ComboBox ItemDiscountPerComboBox;
        internal System.Windows.Forms.ComboBox ItemDiscountAmtComboBox;
        internal System.Windows.Forms.ComboBox ZeroValueVoucherProcessComboBox;
        internal System.Windows.Forms.ComboBox ChaingeVCDateAndTimeComboBox;
        internal System.Windows.Forms.ComboBox CostingComboBox;
        internal System.Windows.Forms.TextBox VoucherBranchTextBox;
        internal System.Windows.Forms.Button Button39;
        internal System.Windows.Forms.Button Button40;
        internal System.Windows.Forms.Button Button37;
        internal System.Windows.Forms.Button Button38;
        internal System.Windows.Forms.Button Button36;
        internal System.Windows.Forms.Button Button35;
        internal System.Windows.Forms.Label Label2;
        internal System.Windows.Forms.Button Button42;
        internal System.Windows.Forms.Button Button43;
        internal System.Windows.Forms.ComboBox NegativeStockProcessComboBox;
        internal System.Windows.Forms.ComboBox EditRateComboBox;
        internal System.Windows.Forms.Label Label3;
        internal System.Windows.Forms.Button Button47;
        internal System.Windows.Forms.Button Button48;
        internal System.Windows.Forms.Button Button49;
        internal System.Windows.Forms.Button Button50;
        internal System.Windows.Forms.Button Button51;
        internal System.Windows.Forms.Button Button45;
        internal System.Windows.Forms.ComboBox DefaultPrintTemplateComboBox;
        internal System.Windows.Forms.TextBox VoucherHeadTextBox;
        internal System.Windows.Forms.TextBox VCToHeadTextBox;
        internal System.Windows.Forms.TextBox VCNoHeadTextBox;
        internal System.Windows.Forms.TextBox PrefixTextBox;
        internal System.Windows.Forms.TextBox SuffixTextBox;
        internal System.Windows.Forms.Label Label4;
        internal System.Windows.Forms.Button Button53;
        internal System.Windows.Forms.Button Button52;
        internal System.Windows.Forms.Button Button46;
        internal System.Windows.Forms.ComboBox DefMOPComboBox;
        internal System.Windows.Forms.ComboBox DefEmployeeComboBox;
        internal System.Windows.Forms.ComboBox DefPriceListComboBox;
        internal System.Windows.Forms.Button SaveBtn;
        internal System.Windows.Forms.Panel Panel2;
        internal System.Windows.Forms.Button Button63;
        internal System.Windows.Forms.Button DeleteBtn;
        internal System.Windows.Forms.Button EditBtn;
        internal System.Windows.Forms.Button NewBtn;
        internal Microsoft.VisualBasic.PowerPacks.RectangleShape RectangleShape2;
        internal Microsoft.VisualBasic.PowerPacks.ShapeContainer ShapeContainer1;
        internal System.Windows.Forms.Button Button41;
        internal System.Windows.Forms.ComboBox PrintModeComboBox;
        internal System.Windows.Forms.Button DefaultBtn;
        internal System.Windows.Forms.Button Button64;
        internal System.Windows.Forms.TextBox TandCTextBox;
        internal System.Windows.Forms.LinkLabel LinkLabel1;
        internal System.Windows.Forms.Button Button65;
        internal System.Windows.Forms.ComboBox TaxCalcModeComboBox;
        internal System.Windows.Forms.Button Button75;
        internal System.Windows.Forms.ComboBox DefaultStkLocationComboBox;
        internal System.Windows.Forms.BindingSource StockLocationHeadBindingSource;
        internal DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter StockLocationHeadTableAdapter;
        internal System.Windows.Forms.Button Button44;
        internal System.Windows.Forms.ComboBox DefaultItemSearchModeComboBox;
        internal System.Windows.Forms.ComboBox MinMaxPriceVouchersComboBox;
        internal System.Windows.Forms.Button Button76;
        internal System.Windows.Forms.TabPage TabPage6;
        internal System.Windows.Forms.Button SmsSettingsBtn;
        internal System.Windows.Forms.Button VcSettingSave;
        internal System.Windows.Forms.Button VcSettingDefault;
        internal System.Windows.Forms.Button PrintSaveBtn;
        internal System.Windows.Forms.Button PrintDefaultBtn;
        internal System.Windows.Forms.Button VcDefSaveBtn;
        internal System.Windows.Forms.Button VcDefDefBtn;
        internal System.Windows.Forms.TextBox SMSTextTextBox1;
        internal System.Windows.Forms.ComboBox SMSActionComboBox;
        internal System.Windows.Forms.ComboBox SMSSendingModeComboBox;
        internal System.Windows.Forms.Button Button79;
        internal System.Windows.Forms.Button Button78;
        internal System.Windows.Forms.Button Button77;
        internal System.Windows.Forms.Button Button80;
        internal System.Windows.Forms.Label Label6;
        internal System.Windows.Forms.ComboBox DefTAXCatShortNoComboBox;
        internal System.Windows.Forms.Button Button81;
        internal System.Windows.Forms.BindingSource TaxCategoryHeadBindingSource;
        internal DordaFenDBDataSetTableAdapters.TaxCategoryHeadTableAdapter TaxCategoryHeadTableAdapter;
        internal System.Windows.Forms.TextBox LastVcNoBTextBox;
        internal System.Windows.Forms.Button Button74;
        internal System.Windows.Forms.Button Button82;
        internal System.Windows.Forms.BindingSource SMSTemplateTBLBindingSource;
        internal DordaFenDBDataSetTableAdapters.SMSTemplateTBLTableAdapter SMSTemplateTBLTableAdapter;
        internal System.Windows.Forms.TextBox SMSTemplateTextBox;
        internal System.Windows.Forms.LinkLabel LinkLabel2;
        internal System.Windows.Forms.Button Button89;
        internal System.Windows.Forms.ComboBox DefaultSearchFocusComboBox;
        internal System.Windows.Forms.ComboBox SMSTemplateIDComboBox;
        public System.Windows.Forms.Button Button1;
        public System.Windows.Forms.ComboBox AutoSalesPriceUpdateComboBox;
        public System.Windows.Forms.Button Button2;
        public System.Windows.Forms.ComboBox PriceListSelectionComboBox;
        public System.Windows.Forms.Button Button3;
        public System.Windows.Forms.ComboBox HoldTransactionComboBox;
        public System.Windows.Forms.ComboBox ItemwisePrintSelectionComboBox;
        public System.Windows.Forms.Button Button4;
        public System.Windows.Forms.Button Button5;
        public System.Windows.Forms.ComboBox SummarizeItemsOnBarcodeScanComboBox;
        public System.Windows.Forms.Button Button6;
        public System.Windows.Forms.ComboBox CompulsoryEmployeeSelectComboBox;
        private bool drag;
        private int mousex;
        private int mousey;
    }
}
