using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;
using System;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Drawing;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class VoucherOptionsFrm : System.Windows.Forms.Form
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.Windows.Forms.Label vcSetIDLabel, voucherTypeLabel, voucherNameLabel, zeroValueItemEntryLabel, restrictRePrintLabel, smsActionLabel, smsTextLabel, partySelectionLabel, voucherBranchLabel, smsTemplateLabel;
            var resources = new ComponentResourceManager(typeof(VoucherOptionsFrm));
            this.TabControl1 = new System.Windows.Forms.TabControl();
            this.TabPage2 = new System.Windows.Forms.TabPage();
            this.Button5 = new System.Windows.Forms.Button();
            this.SummarizeItemsOnBarcodeScanComboBox = new System.Windows.Forms.ComboBox();
            this.VoucherSettingTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.DordaFenDBDataSet = new DordaFenDBDataSet();
            this.Button4 = new System.Windows.Forms.Button();
            this.ItemwisePrintSelectionComboBox = new System.Windows.Forms.ComboBox();
            this.Button3 = new System.Windows.Forms.Button();
            this.HoldTransactionComboBox = new System.Windows.Forms.ComboBox();
            this.Button1 = new System.Windows.Forms.Button();
            this.AutoSalesPriceUpdateComboBox = new System.Windows.Forms.ComboBox();
            this.VcSettingSave = new System.Windows.Forms.Button();
            this.VcSettingDefault = new System.Windows.Forms.Button();
            this.Button76 = new System.Windows.Forms.Button();
            this.MinMaxPriceVouchersComboBox = new System.Windows.Forms.ComboBox();
            this.Button42 = new System.Windows.Forms.Button();
            this.Button43 = new System.Windows.Forms.Button();
            this.NegativeStockProcessComboBox = new System.Windows.Forms.ComboBox();
            this.EditRateComboBox = new System.Windows.Forms.ComboBox();
            this.Label2 = new System.Windows.Forms.Label();
            this.Button39 = new System.Windows.Forms.Button();
            this.Button40 = new System.Windows.Forms.Button();
            this.Button37 = new System.Windows.Forms.Button();
            this.Button38 = new System.Windows.Forms.Button();
            this.Button36 = new System.Windows.Forms.Button();
            this.Button35 = new System.Windows.Forms.Button();
            this.CostingComboBox = new System.Windows.Forms.ComboBox();
            this.ChaingeVCDateAndTimeComboBox = new System.Windows.Forms.ComboBox();
            this.ZeroValueVoucherProcessComboBox = new System.Windows.Forms.ComboBox();
            this.ItemDiscountAmtComboBox = new System.Windows.Forms.ComboBox();
            this.ItemDiscountPerComboBox = new System.Windows.Forms.ComboBox();
            this.BillDiscountComboBox = new System.Windows.Forms.ComboBox();
            this.RestrictRePrintTextBox = new System.Windows.Forms.TextBox();
            this.SMSActionTextBox = new System.Windows.Forms.TextBox();
            this.SMSTextTextBox = new System.Windows.Forms.TextBox();
            this.PartySelectionTextBox = new System.Windows.Forms.TextBox();
            this.TabPage3 = new System.Windows.Forms.TabPage();
            this.LastVcNoBTextBox = new System.Windows.Forms.TextBox();
            this.Button74 = new System.Windows.Forms.Button();
            this.PrintSaveBtn = new System.Windows.Forms.Button();
            this.PrintDefaultBtn = new System.Windows.Forms.Button();
            this.LinkLabel1 = new System.Windows.Forms.LinkLabel();
            this.Button64 = new System.Windows.Forms.Button();
            this.TandCTextBox = new System.Windows.Forms.TextBox();
            this.Button41 = new System.Windows.Forms.Button();
            this.PrintModeComboBox = new System.Windows.Forms.ComboBox();
            this.Label3 = new System.Windows.Forms.Label();
            this.Button47 = new System.Windows.Forms.Button();
            this.Button48 = new System.Windows.Forms.Button();
            this.Button49 = new System.Windows.Forms.Button();
            this.Button50 = new System.Windows.Forms.Button();
            this.Button51 = new System.Windows.Forms.Button();
            this.Button45 = new System.Windows.Forms.Button();
            this.DefaultPrintTemplateComboBox = new System.Windows.Forms.ComboBox();
            this.VoucherHeadTextBox = new System.Windows.Forms.TextBox();
            this.VCToHeadTextBox = new System.Windows.Forms.TextBox();
            this.VCNoHeadTextBox = new System.Windows.Forms.TextBox();
            this.PrefixTextBox = new System.Windows.Forms.TextBox();
            this.SuffixTextBox = new System.Windows.Forms.TextBox();
            this.ZeroValueItemEntryTextBox = new System.Windows.Forms.TextBox();
            this.TabPage4 = new System.Windows.Forms.TabPage();
            this.Button2 = new System.Windows.Forms.Button();
            this.PriceListSelectionComboBox = new System.Windows.Forms.ComboBox();
            this.Button89 = new System.Windows.Forms.Button();
            this.DefaultSearchFocusComboBox = new System.Windows.Forms.ComboBox();
            this.DefTAXCatShortNoComboBox = new System.Windows.Forms.ComboBox();
            this.TaxCategoryHeadBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.Button81 = new System.Windows.Forms.Button();
            this.VcDefSaveBtn = new System.Windows.Forms.Button();
            this.VcDefDefBtn = new System.Windows.Forms.Button();
            this.Button44 = new System.Windows.Forms.Button();
            this.DefaultItemSearchModeComboBox = new System.Windows.Forms.ComboBox();
            this.Button75 = new System.Windows.Forms.Button();
            this.DefaultStkLocationComboBox = new System.Windows.Forms.ComboBox();
            this.StockLocationHeadBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.TaxCalcModeComboBox = new System.Windows.Forms.ComboBox();
            this.Button65 = new System.Windows.Forms.Button();
            this.Label4 = new System.Windows.Forms.Label();
            this.Button53 = new System.Windows.Forms.Button();
            this.Button52 = new System.Windows.Forms.Button();
            this.Button46 = new System.Windows.Forms.Button();
            this.DefMOPComboBox = new System.Windows.Forms.ComboBox();
            this.DefEmployeeComboBox = new System.Windows.Forms.ComboBox();
            this.LedgerHeadTblBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.DefPriceListComboBox = new System.Windows.Forms.ComboBox();
            this.TabPage6 = new System.Windows.Forms.TabPage();
            this.LinkLabel2 = new System.Windows.Forms.LinkLabel();
            this.SMSTemplateIDComboBox = new System.Windows.Forms.ComboBox();
            this.SMSTemplateTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.Button82 = new System.Windows.Forms.Button();
            this.Label6 = new System.Windows.Forms.Label();
            this.Button80 = new System.Windows.Forms.Button();
            this.Button79 = new System.Windows.Forms.Button();
            this.Button77 = new System.Windows.Forms.Button();
            this.SMSTextTextBox1 = new System.Windows.Forms.TextBox();
            this.SMSActionComboBox = new System.Windows.Forms.ComboBox();
            this.Button78 = new System.Windows.Forms.Button();
            this.SMSSendingModeComboBox = new System.Windows.Forms.ComboBox();
            this.VcSetIDTextBox = new System.Windows.Forms.TextBox();
            this.VoucherTypeTextBox = new System.Windows.Forms.TextBox();
            this.VoucherNameTextBox = new System.Windows.Forms.TextBox();
            this.VoucherSettingTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter();
            this.TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            this.VoucherSettingTBLBindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
            this.BindingNavigatorAddNewItem = new System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorCountItem = new System.Windows.Forms.ToolStripLabel();
            this.BindingNavigatorDeleteItem = new System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorMoveFirstItem = new System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorMovePreviousItem = new System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorSeparator = new System.Windows.Forms.ToolStripSeparator();
            this.BindingNavigatorPositionItem = new System.Windows.Forms.ToolStripTextBox();
            this.BindingNavigatorSeparator1 = new System.Windows.Forms.ToolStripSeparator();
            this.BindingNavigatorMoveNextItem = new System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorMoveLastItem = new System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorSeparator2 = new System.Windows.Forms.ToolStripSeparator();
            this.VoucherSettingTBLBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            this.LedgerHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter();
            this.VoucherBranchTextBox = new System.Windows.Forms.TextBox();
            this.SaveBtn = new System.Windows.Forms.Button();
            this.Panel2 = new System.Windows.Forms.Panel();
            this.Button63 = new System.Windows.Forms.Button();
            this.SmsSettingsBtn = new System.Windows.Forms.Button();
            this.DeleteBtn = new System.Windows.Forms.Button();
            this.EditBtn = new System.Windows.Forms.Button();
            this.NewBtn = new System.Windows.Forms.Button();
            this.DefaultBtn = new System.Windows.Forms.Button();
            this.RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
            this.ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
            this.StockLocationHeadTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter();
            this.TaxCategoryHeadTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.TaxCategoryHeadTableAdapter();
            this.SMSTemplateTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.SMSTemplateTBLTableAdapter();
            this.SMSTemplateTextBox = new System.Windows.Forms.TextBox();
            this.CompulsoryEmployeeSelectComboBox = new System.Windows.Forms.ComboBox();
            this.Button6 = new System.Windows.Forms.Button();
            vcSetIDLabel = new System.Windows.Forms.Label();
            voucherTypeLabel = new System.Windows.Forms.Label();
            voucherNameLabel = new System.Windows.Forms.Label();
            zeroValueItemEntryLabel = new System.Windows.Forms.Label();
            restrictRePrintLabel = new System.Windows.Forms.Label();
            smsActionLabel = new System.Windows.Forms.Label();
            smsTextLabel = new System.Windows.Forms.Label();
            partySelectionLabel = new System.Windows.Forms.Label();
            voucherBranchLabel = new System.Windows.Forms.Label();
            smsTemplateLabel = new System.Windows.Forms.Label();
            this.TabControl1.SuspendLayout();
            this.TabPage2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.VoucherSettingTBLBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).BeginInit();
            this.TabPage3.SuspendLayout();
            this.TabPage4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.TaxCategoryHeadBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.StockLocationHeadBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.LedgerHeadTblBindingSource)).BeginInit();
            this.TabPage6.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.SMSTemplateTBLBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.VoucherSettingTBLBindingNavigator)).BeginInit();
            this.VoucherSettingTBLBindingNavigator.SuspendLayout();
            this.Panel2.SuspendLayout();
            this.SuspendLayout();
            // 
            // VcSetIDLabel
            // 
            vcSetIDLabel.AutoSize = true;
            vcSetIDLabel.Enabled = false;
            vcSetIDLabel.Location = new System.Drawing.Point(1189, 520);
            vcSetIDLabel.Name = "VcSetIDLabel";
            vcSetIDLabel.Size = new System.Drawing.Size(18, 13);
            vcSetIDLabel.TabIndex = 0;
            vcSetIDLabel.Text = "ID";
            // 
            // VoucherTypeLabel
            // 
            voucherTypeLabel.AutoSize = true;
            voucherTypeLabel.Enabled = false;
            voucherTypeLabel.Location = new System.Drawing.Point(1133, 546);
            voucherTypeLabel.Name = "VoucherTypeLabel";
            voucherTypeLabel.Size = new System.Drawing.Size(74, 13);
            voucherTypeLabel.TabIndex = 2;
            voucherTypeLabel.Text = "Voucher Type";
            // 
            // VoucherNameLabel
            // 
            voucherNameLabel.AutoSize = true;
            voucherNameLabel.Enabled = false;
            voucherNameLabel.Location = new System.Drawing.Point(1160, 572);
            voucherNameLabel.Name = "VoucherNameLabel";
            voucherNameLabel.Size = new System.Drawing.Size(47, 13);
            voucherNameLabel.TabIndex = 4;
            voucherNameLabel.Text = "Voucher";
            // 
            // ZeroValueItemEntryLabel
            // 
            zeroValueItemEntryLabel.AutoSize = true;
            zeroValueItemEntryLabel.Location = new System.Drawing.Point(830, 47);
            zeroValueItemEntryLabel.Name = "ZeroValueItemEntryLabel";
            zeroValueItemEntryLabel.Size = new System.Drawing.Size(112, 13);
            zeroValueItemEntryLabel.TabIndex = 108;
            zeroValueItemEntryLabel.Text = "Zero Value Item Entry:";
            // 
            // RestrictRePrintLabel
            // 
            restrictRePrintLabel.AutoSize = true;
            restrictRePrintLabel.Location = new System.Drawing.Point(526, 109);
            restrictRePrintLabel.Name = "RestrictRePrintLabel";
            restrictRePrintLabel.Size = new System.Drawing.Size(87, 13);
            restrictRePrintLabel.TabIndex = 98;
            restrictRePrintLabel.Text = "Restrict Re Print:";
            // 
            // SMSActionLabel
            // 
            smsActionLabel.AutoSize = true;
            smsActionLabel.Location = new System.Drawing.Point(526, 135);
            smsActionLabel.Name = "SMSActionLabel";
            smsActionLabel.Size = new System.Drawing.Size(63, 13);
            smsActionLabel.TabIndex = 112;
            smsActionLabel.Text = "SMSAction:";
            // 
            // SMSTextLabel
            // 
            smsTextLabel.AutoSize = true;
            smsTextLabel.Location = new System.Drawing.Point(526, 161);
            smsTextLabel.Name = "SMSTextLabel";
            smsTextLabel.Size = new System.Drawing.Size(54, 13);
            smsTextLabel.TabIndex = 114;
            smsTextLabel.Text = "SMSText:";
            // 
            // PartySelectionLabel
            // 
            partySelectionLabel.AutoSize = true;
            partySelectionLabel.Location = new System.Drawing.Point(526, 187);
            partySelectionLabel.Name = "PartySelectionLabel";
            partySelectionLabel.Size = new System.Drawing.Size(81, 13);
            partySelectionLabel.TabIndex = 116;
            partySelectionLabel.Text = "Party Selection:";
            // 
            // VoucherBranchLabel
            // 
            voucherBranchLabel.AutoSize = true;
            voucherBranchLabel.Enabled = false;
            voucherBranchLabel.Location = new System.Drawing.Point(1166, 598);
            voucherBranchLabel.Name = "VoucherBranchLabel";
            voucherBranchLabel.Size = new System.Drawing.Size(41, 13);
            voucherBranchLabel.TabIndex = 8;
            voucherBranchLabel.Text = "Branch";
            // 
            // SMSTemplateLabel
            // 
            smsTemplateLabel.AutoSize = true;
            smsTemplateLabel.Location = new System.Drawing.Point(1064, 410);
            smsTemplateLabel.Name = "SMSTemplateLabel";
            smsTemplateLabel.Size = new System.Drawing.Size(77, 13);
            smsTemplateLabel.TabIndex = 0;
            smsTemplateLabel.Text = "SMSTemplate:";
            // 
            // TabControl1
            // 
            this.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons;
            this.TabControl1.Controls.Add(this.TabPage2);
            this.TabControl1.Controls.Add(this.TabPage3);
            this.TabControl1.Controls.Add(this.TabPage4);
            this.TabControl1.Controls.Add(this.TabPage6);
            this.TabControl1.Location = new System.Drawing.Point(166, 9);
            this.TabControl1.Name = "TabControl1";
            this.TabControl1.SelectedIndex = 0;
            this.TabControl1.Size = new System.Drawing.Size(470, 560);
            this.TabControl1.TabIndex = 0;
            // 
            // TabPage2
            // 
            this.TabPage2.Controls.Add(this.Button6);
            this.TabPage2.Controls.Add(this.CompulsoryEmployeeSelectComboBox);
            this.TabPage2.Controls.Add(this.Button5);
            this.TabPage2.Controls.Add(this.SummarizeItemsOnBarcodeScanComboBox);
            this.TabPage2.Controls.Add(this.Button4);
            this.TabPage2.Controls.Add(this.ItemwisePrintSelectionComboBox);
            this.TabPage2.Controls.Add(this.Button3);
            this.TabPage2.Controls.Add(this.HoldTransactionComboBox);
            this.TabPage2.Controls.Add(this.Button1);
            this.TabPage2.Controls.Add(this.AutoSalesPriceUpdateComboBox);
            this.TabPage2.Controls.Add(this.VcSettingSave);
            this.TabPage2.Controls.Add(this.VcSettingDefault);
            this.TabPage2.Controls.Add(this.Button76);
            this.TabPage2.Controls.Add(this.MinMaxPriceVouchersComboBox);
            this.TabPage2.Controls.Add(this.Button42);
            this.TabPage2.Controls.Add(this.Button43);
            this.TabPage2.Controls.Add(this.NegativeStockProcessComboBox);
            this.TabPage2.Controls.Add(this.EditRateComboBox);
            this.TabPage2.Controls.Add(this.Label2);
            this.TabPage2.Controls.Add(this.Button39);
            this.TabPage2.Controls.Add(this.Button40);
            this.TabPage2.Controls.Add(this.Button37);
            this.TabPage2.Controls.Add(this.Button38);
            this.TabPage2.Controls.Add(this.Button36);
            this.TabPage2.Controls.Add(this.Button35);
            this.TabPage2.Controls.Add(this.CostingComboBox);
            this.TabPage2.Controls.Add(this.ChaingeVCDateAndTimeComboBox);
            this.TabPage2.Controls.Add(this.ZeroValueVoucherProcessComboBox);
            this.TabPage2.Controls.Add(this.ItemDiscountAmtComboBox);
            this.TabPage2.Controls.Add(this.ItemDiscountPerComboBox);
            this.TabPage2.Controls.Add(this.BillDiscountComboBox);
            this.TabPage2.Controls.Add(restrictRePrintLabel);
            this.TabPage2.Controls.Add(this.RestrictRePrintTextBox);
            this.TabPage2.Controls.Add(smsActionLabel);
            this.TabPage2.Controls.Add(this.SMSActionTextBox);
            this.TabPage2.Controls.Add(smsTextLabel);
            this.TabPage2.Controls.Add(this.SMSTextTextBox);
            this.TabPage2.Controls.Add(partySelectionLabel);
            this.TabPage2.Controls.Add(this.PartySelectionTextBox);
            this.TabPage2.Location = new System.Drawing.Point(4, 25);
            this.TabPage2.Name = "TabPage2";
            this.TabPage2.Padding = new System.Windows.Forms.Padding(3);
            this.TabPage2.Size = new System.Drawing.Size(462, 531);
            this.TabPage2.TabIndex = 1;
            this.TabPage2.Text = "Voucher Settings";
            this.TabPage2.UseVisualStyleBackColor = true;
            // 
            // Button5
            // 
            this.Button5.BackColor = System.Drawing.Color.Teal;
            this.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button5.FlatAppearance.BorderSize = 0;
            this.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button5.ForeColor = System.Drawing.Color.White;
            this.Button5.Location = new System.Drawing.Point(27, 397);
            this.Button5.Name = "Button5";
            this.Button5.Size = new System.Drawing.Size(184, 21);
            this.Button5.TabIndex = 351;
            this.Button5.Text = "Summarize Items (Barcode Scan)";
            this.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button5.UseVisualStyleBackColor = false;
            // 
            // SummarizeItemsOnBarcodeScanComboBox
            // 
            this.SummarizeItemsOnBarcodeScanComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "SummarizeItemsOnBarcodeScan", true));
            this.SummarizeItemsOnBarcodeScanComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.SummarizeItemsOnBarcodeScanComboBox.FormattingEnabled = true;
            this.SummarizeItemsOnBarcodeScanComboBox.Items.AddRange(new object[] {
            "Enable",
            "Disable"});
            this.SummarizeItemsOnBarcodeScanComboBox.Location = new System.Drawing.Point(211, 397);
            this.SummarizeItemsOnBarcodeScanComboBox.Name = "SummarizeItemsOnBarcodeScanComboBox";
            this.SummarizeItemsOnBarcodeScanComboBox.Size = new System.Drawing.Size(221, 21);
            this.SummarizeItemsOnBarcodeScanComboBox.TabIndex = 1;
            // 
            // VoucherSettingTBLBindingSource
            // 
            this.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL";
            this.VoucherSettingTBLBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // DordaFenDBDataSet
            // 
            this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            this.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // Button4
            // 
            this.Button4.BackColor = System.Drawing.Color.Teal;
            this.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button4.FlatAppearance.BorderSize = 0;
            this.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button4.ForeColor = System.Drawing.Color.White;
            this.Button4.Location = new System.Drawing.Point(27, 370);
            this.Button4.Name = "Button4";
            this.Button4.Size = new System.Drawing.Size(184, 21);
            this.Button4.TabIndex = 350;
            this.Button4.Text = "Itemwise Print Selection";
            this.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button4.UseVisualStyleBackColor = false;
            // 
            // ItemwisePrintSelectionComboBox
            // 
            this.ItemwisePrintSelectionComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "ItemwisePrintSelection", true));
            this.ItemwisePrintSelectionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.ItemwisePrintSelectionComboBox.FormattingEnabled = true;
            this.ItemwisePrintSelectionComboBox.Items.AddRange(new object[] {
            "Enable",
            "Disable"});
            this.ItemwisePrintSelectionComboBox.Location = new System.Drawing.Point(211, 370);
            this.ItemwisePrintSelectionComboBox.Name = "ItemwisePrintSelectionComboBox";
            this.ItemwisePrintSelectionComboBox.Size = new System.Drawing.Size(221, 21);
            this.ItemwisePrintSelectionComboBox.TabIndex = 349;
            // 
            // Button3
            // 
            this.Button3.BackColor = System.Drawing.Color.Teal;
            this.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button3.FlatAppearance.BorderSize = 0;
            this.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button3.ForeColor = System.Drawing.Color.White;
            this.Button3.Location = new System.Drawing.Point(27, 343);
            this.Button3.Name = "Button3";
            this.Button3.Size = new System.Drawing.Size(184, 21);
            this.Button3.TabIndex = 348;
            this.Button3.Text = "Hold Transactions";
            this.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button3.UseVisualStyleBackColor = false;
            // 
            // HoldTransactionComboBox
            // 
            this.HoldTransactionComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "HoldTransaction", true));
            this.HoldTransactionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.HoldTransactionComboBox.FormattingEnabled = true;
            this.HoldTransactionComboBox.Items.AddRange(new object[] {
            "Enable",
            "Disable"});
            this.HoldTransactionComboBox.Location = new System.Drawing.Point(211, 343);
            this.HoldTransactionComboBox.Name = "HoldTransactionComboBox";
            this.HoldTransactionComboBox.Size = new System.Drawing.Size(221, 21);
            this.HoldTransactionComboBox.TabIndex = 347;
            // 
            // Button1
            // 
            this.Button1.BackColor = System.Drawing.Color.Teal;
            this.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button1.FlatAppearance.BorderSize = 0;
            this.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button1.ForeColor = System.Drawing.Color.White;
            this.Button1.Location = new System.Drawing.Point(27, 234);
            this.Button1.Name = "Button1";
            this.Button1.Size = new System.Drawing.Size(184, 21);
            this.Button1.TabIndex = 346;
            this.Button1.Text = "Auto Update Sales Rate";
            this.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button1.UseVisualStyleBackColor = false;
            // 
            // AutoSalesPriceUpdateComboBox
            // 
            this.AutoSalesPriceUpdateComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "AutoSalesPriceUpdate", true));
            this.AutoSalesPriceUpdateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.AutoSalesPriceUpdateComboBox.FormattingEnabled = true;
            this.AutoSalesPriceUpdateComboBox.Items.AddRange(new object[] {
            "Enable",
            "Disable"});
            this.AutoSalesPriceUpdateComboBox.Location = new System.Drawing.Point(211, 234);
            this.AutoSalesPriceUpdateComboBox.Name = "AutoSalesPriceUpdateComboBox";
            this.AutoSalesPriceUpdateComboBox.Size = new System.Drawing.Size(221, 21);
            this.AutoSalesPriceUpdateComboBox.TabIndex = 345;
            // 
            // VcSettingSave
            // 
            this.VcSettingSave.BackColor = System.Drawing.Color.Teal;
            this.VcSettingSave.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.VcSettingSave.FlatAppearance.BorderSize = 0;
            this.VcSettingSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.VcSettingSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.VcSettingSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.VcSettingSave.ForeColor = System.Drawing.Color.White;
            this.VcSettingSave.Location = new System.Drawing.Point(126, 466);
            this.VcSettingSave.Name = "VcSettingSave";
            this.VcSettingSave.Size = new System.Drawing.Size(306, 26);
            this.VcSettingSave.TabIndex = 344;
            this.VcSettingSave.Text = "Save";
            this.VcSettingSave.UseVisualStyleBackColor = false;
            // 
            // VcSettingDefault
            // 
            this.VcSettingDefault.BackColor = System.Drawing.Color.Teal;
            this.VcSettingDefault.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.VcSettingDefault.FlatAppearance.BorderSize = 0;
            this.VcSettingDefault.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.VcSettingDefault.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.VcSettingDefault.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.VcSettingDefault.ForeColor = System.Drawing.Color.White;
            this.VcSettingDefault.Location = new System.Drawing.Point(27, 466);
            this.VcSettingDefault.Name = "VcSettingDefault";
            this.VcSettingDefault.Size = new System.Drawing.Size(98, 26);
            this.VcSettingDefault.TabIndex = 343;
            this.VcSettingDefault.Text = "Default";
            this.VcSettingDefault.UseVisualStyleBackColor = false;
            // 
            // Button76
            // 
            this.Button76.BackColor = System.Drawing.Color.Teal;
            this.Button76.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button76.FlatAppearance.BorderSize = 0;
            this.Button76.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button76.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button76.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button76.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button76.ForeColor = System.Drawing.Color.White;
            this.Button76.Location = new System.Drawing.Point(27, 316);
            this.Button76.Name = "Button76";
            this.Button76.Size = new System.Drawing.Size(184, 21);
            this.Button76.TabIndex = 143;
            this.Button76.Text = "Minimum And Maximum Rate";
            this.Button76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button76.UseVisualStyleBackColor = false;
            // 
            // MinMaxPriceVouchersComboBox
            // 
            this.MinMaxPriceVouchersComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "MinMaxPriceVouchers", true));
            this.MinMaxPriceVouchersComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.MinMaxPriceVouchersComboBox.FormattingEnabled = true;
            this.MinMaxPriceVouchersComboBox.Items.AddRange(new object[] {
            "Allow",
            "Reject",
            "Warn"});
            this.MinMaxPriceVouchersComboBox.Location = new System.Drawing.Point(211, 316);
            this.MinMaxPriceVouchersComboBox.Name = "MinMaxPriceVouchersComboBox";
            this.MinMaxPriceVouchersComboBox.Size = new System.Drawing.Size(221, 21);
            this.MinMaxPriceVouchersComboBox.TabIndex = 142;
            // 
            // Button42
            // 
            this.Button42.BackColor = System.Drawing.Color.Teal;
            this.Button42.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button42.FlatAppearance.BorderSize = 0;
            this.Button42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button42.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button42.ForeColor = System.Drawing.Color.White;
            this.Button42.Location = new System.Drawing.Point(27, 289);
            this.Button42.Name = "Button42";
            this.Button42.Size = new System.Drawing.Size(184, 21);
            this.Button42.TabIndex = 139;
            this.Button42.Text = "Negative Stock Process";
            this.Button42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button42.UseVisualStyleBackColor = false;
            // 
            // Button43
            // 
            this.Button43.BackColor = System.Drawing.Color.Teal;
            this.Button43.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button43.FlatAppearance.BorderSize = 0;
            this.Button43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button43.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button43.ForeColor = System.Drawing.Color.White;
            this.Button43.Location = new System.Drawing.Point(27, 261);
            this.Button43.Name = "Button43";
            this.Button43.Size = new System.Drawing.Size(184, 21);
            this.Button43.TabIndex = 138;
            this.Button43.Text = "Edit Rate";
            this.Button43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button43.UseVisualStyleBackColor = false;
            // 
            // NegativeStockProcessComboBox
            // 
            this.NegativeStockProcessComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "NegativeStockProcess", true));
            this.NegativeStockProcessComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.NegativeStockProcessComboBox.FormattingEnabled = true;
            this.NegativeStockProcessComboBox.Items.AddRange(new object[] {
            "Allow",
            "Reject",
            "Warn"});
            this.NegativeStockProcessComboBox.Location = new System.Drawing.Point(211, 289);
            this.NegativeStockProcessComboBox.Name = "NegativeStockProcessComboBox";
            this.NegativeStockProcessComboBox.Size = new System.Drawing.Size(221, 21);
            this.NegativeStockProcessComboBox.TabIndex = 136;
            // 
            // EditRateComboBox
            // 
            this.EditRateComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "EditRate", true));
            this.EditRateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.EditRateComboBox.FormattingEnabled = true;
            this.EditRateComboBox.Items.AddRange(new object[] {
            "Allow",
            "Block"});
            this.EditRateComboBox.Location = new System.Drawing.Point(211, 261);
            this.EditRateComboBox.Name = "EditRateComboBox";
            this.EditRateComboBox.Size = new System.Drawing.Size(221, 21);
            this.EditRateComboBox.TabIndex = 135;
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Font = new System.Drawing.Font("Arial", 15.75f, (FontStyle.Bold | FontStyle.Underline), GraphicsUnit.Point, Conversions.ToByte(0));
            this.Label2.ForeColor = System.Drawing.Color.Teal;
            this.Label2.Location = new System.Drawing.Point(154, 23);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(181, 24);
            this.Label2.TabIndex = 133;
            this.Label2.Text = "Voucher Settings";
            // 
            // Button39
            // 
            this.Button39.BackColor = System.Drawing.Color.Teal;
            this.Button39.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button39.FlatAppearance.BorderSize = 0;
            this.Button39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button39.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button39.ForeColor = System.Drawing.Color.White;
            this.Button39.Location = new System.Drawing.Point(27, 206);
            this.Button39.Name = "Button39";
            this.Button39.Size = new System.Drawing.Size(184, 21);
            this.Button39.TabIndex = 130;
            this.Button39.Text = "Item Costing";
            this.Button39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button39.UseVisualStyleBackColor = false;
            // 
            // Button40
            // 
            this.Button40.BackColor = System.Drawing.Color.Teal;
            this.Button40.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button40.FlatAppearance.BorderSize = 0;
            this.Button40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button40.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button40.ForeColor = System.Drawing.Color.White;
            this.Button40.Location = new System.Drawing.Point(27, 178);
            this.Button40.Name = "Button40";
            this.Button40.Size = new System.Drawing.Size(184, 21);
            this.Button40.TabIndex = 129;
            this.Button40.Text = "Chainge Voucher Date And Time";
            this.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button40.UseVisualStyleBackColor = false;
            // 
            // Button37
            // 
            this.Button37.BackColor = System.Drawing.Color.Teal;
            this.Button37.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button37.FlatAppearance.BorderSize = 0;
            this.Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button37.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button37.ForeColor = System.Drawing.Color.White;
            this.Button37.Location = new System.Drawing.Point(27, 150);
            this.Button37.Name = "Button37";
            this.Button37.Size = new System.Drawing.Size(184, 21);
            this.Button37.TabIndex = 128;
            this.Button37.Text = "Zero Value Voucher Process";
            this.Button37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button37.UseVisualStyleBackColor = false;
            // 
            // Button38
            // 
            this.Button38.BackColor = System.Drawing.Color.Teal;
            this.Button38.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button38.FlatAppearance.BorderSize = 0;
            this.Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button38.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button38.ForeColor = System.Drawing.Color.White;
            this.Button38.Location = new System.Drawing.Point(27, 122);
            this.Button38.Name = "Button38";
            this.Button38.Size = new System.Drawing.Size(184, 21);
            this.Button38.TabIndex = 127;
            this.Button38.Text = "Discount Amt";
            this.Button38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button38.UseVisualStyleBackColor = false;
            // 
            // Button36
            // 
            this.Button36.BackColor = System.Drawing.Color.Teal;
            this.Button36.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button36.FlatAppearance.BorderSize = 0;
            this.Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button36.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button36.ForeColor = System.Drawing.Color.White;
            this.Button36.Location = new System.Drawing.Point(27, 94);
            this.Button36.Name = "Button36";
            this.Button36.Size = new System.Drawing.Size(184, 21);
            this.Button36.TabIndex = 126;
            this.Button36.Text = "Discount %";
            this.Button36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button36.UseVisualStyleBackColor = false;
            // 
            // Button35
            // 
            this.Button35.BackColor = System.Drawing.Color.Teal;
            this.Button35.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button35.FlatAppearance.BorderSize = 0;
            this.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button35.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button35.ForeColor = System.Drawing.Color.White;
            this.Button35.Location = new System.Drawing.Point(27, 66);
            this.Button35.Name = "Button35";
            this.Button35.Size = new System.Drawing.Size(184, 21);
            this.Button35.TabIndex = 125;
            this.Button35.Text = "Bill Discount";
            this.Button35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button35.UseVisualStyleBackColor = false;
            // 
            // CostingComboBox
            // 
            this.CostingComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "Costing", true));
            this.CostingComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.CostingComboBox.FormattingEnabled = true;
            this.CostingComboBox.Items.AddRange(new object[] {
            "Manual Costing",
            "Auto Update As New Cost",
            "Average Costing"});
            this.CostingComboBox.Location = new System.Drawing.Point(211, 206);
            this.CostingComboBox.Name = "CostingComboBox";
            this.CostingComboBox.Size = new System.Drawing.Size(221, 21);
            this.CostingComboBox.TabIndex = 123;
            // 
            // ChaingeVCDateAndTimeComboBox
            // 
            this.ChaingeVCDateAndTimeComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "ChaingeVCDateAndTime", true));
            this.ChaingeVCDateAndTimeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.ChaingeVCDateAndTimeComboBox.FormattingEnabled = true;
            this.ChaingeVCDateAndTimeComboBox.Items.AddRange(new object[] {
            "Allow",
            "Block"});
            this.ChaingeVCDateAndTimeComboBox.Location = new System.Drawing.Point(211, 178);
            this.ChaingeVCDateAndTimeComboBox.Name = "ChaingeVCDateAndTimeComboBox";
            this.ChaingeVCDateAndTimeComboBox.Size = new System.Drawing.Size(221, 21);
            this.ChaingeVCDateAndTimeComboBox.TabIndex = 122;
            // 
            // ZeroValueVoucherProcessComboBox
            // 
            this.ZeroValueVoucherProcessComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "ZeroValueVoucherProcess", true));
            this.ZeroValueVoucherProcessComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.ZeroValueVoucherProcessComboBox.FormattingEnabled = true;
            this.ZeroValueVoucherProcessComboBox.Items.AddRange(new object[] {
            "Allow",
            "Block"});
            this.ZeroValueVoucherProcessComboBox.Location = new System.Drawing.Point(211, 150);
            this.ZeroValueVoucherProcessComboBox.Name = "ZeroValueVoucherProcessComboBox";
            this.ZeroValueVoucherProcessComboBox.Size = new System.Drawing.Size(221, 21);
            this.ZeroValueVoucherProcessComboBox.TabIndex = 121;
            // 
            // ItemDiscountAmtComboBox
            // 
            this.ItemDiscountAmtComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "ItemDiscountAmt", true));
            this.ItemDiscountAmtComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.ItemDiscountAmtComboBox.FormattingEnabled = true;
            this.ItemDiscountAmtComboBox.Items.AddRange(new object[] {
            "Allow",
            "Block"});
            this.ItemDiscountAmtComboBox.Location = new System.Drawing.Point(211, 122);
            this.ItemDiscountAmtComboBox.Name = "ItemDiscountAmtComboBox";
            this.ItemDiscountAmtComboBox.Size = new System.Drawing.Size(221, 21);
            this.ItemDiscountAmtComboBox.TabIndex = 120;
            // 
            // ItemDiscountPerComboBox
            // 
            this.ItemDiscountPerComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "ItemDiscountPer", true));
            this.ItemDiscountPerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.ItemDiscountPerComboBox.FormattingEnabled = true;
            this.ItemDiscountPerComboBox.Items.AddRange(new object[] {
            "Allow",
            "Block"});
            this.ItemDiscountPerComboBox.Location = new System.Drawing.Point(211, 94);
            this.ItemDiscountPerComboBox.Name = "ItemDiscountPerComboBox";
            this.ItemDiscountPerComboBox.Size = new System.Drawing.Size(221, 21);
            this.ItemDiscountPerComboBox.TabIndex = 119;
            // 
            // BillDiscountComboBox
            // 
            this.BillDiscountComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "BillDiscount", true));
            this.BillDiscountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.BillDiscountComboBox.FormattingEnabled = true;
            this.BillDiscountComboBox.Items.AddRange(new object[] {
            "Allow",
            "Block"});
            this.BillDiscountComboBox.Location = new System.Drawing.Point(211, 66);
            this.BillDiscountComboBox.Name = "BillDiscountComboBox";
            this.BillDiscountComboBox.Size = new System.Drawing.Size(221, 21);
            this.BillDiscountComboBox.TabIndex = 118;
            // 
            // RestrictRePrintTextBox
            // 
            this.RestrictRePrintTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "RestrictRePrint", true));
            this.RestrictRePrintTextBox.Location = new System.Drawing.Point(678, 106);
            this.RestrictRePrintTextBox.Name = "RestrictRePrintTextBox";
            this.RestrictRePrintTextBox.Size = new System.Drawing.Size(100, 20);
            this.RestrictRePrintTextBox.TabIndex = 99;
            // 
            // SMSActionTextBox
            // 
            this.SMSActionTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "SMSAction", true));
            this.SMSActionTextBox.Location = new System.Drawing.Point(678, 132);
            this.SMSActionTextBox.Name = "SMSActionTextBox";
            this.SMSActionTextBox.Size = new System.Drawing.Size(100, 20);
            this.SMSActionTextBox.TabIndex = 113;
            // 
            // SMSTextTextBox
            // 
            this.SMSTextTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "SMSText", true));
            this.SMSTextTextBox.Location = new System.Drawing.Point(678, 158);
            this.SMSTextTextBox.Name = "SMSTextTextBox";
            this.SMSTextTextBox.Size = new System.Drawing.Size(100, 20);
            this.SMSTextTextBox.TabIndex = 115;
            // 
            // PartySelectionTextBox
            // 
            this.PartySelectionTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "PartySelection", true));
            this.PartySelectionTextBox.Location = new System.Drawing.Point(678, 184);
            this.PartySelectionTextBox.Name = "PartySelectionTextBox";
            this.PartySelectionTextBox.Size = new System.Drawing.Size(100, 20);
            this.PartySelectionTextBox.TabIndex = 117;
            // 
            // TabPage3
            // 
            this.TabPage3.Controls.Add(this.LastVcNoBTextBox);
            this.TabPage3.Controls.Add(this.Button74);
            this.TabPage3.Controls.Add(this.PrintSaveBtn);
            this.TabPage3.Controls.Add(this.PrintDefaultBtn);
            this.TabPage3.Controls.Add(this.LinkLabel1);
            this.TabPage3.Controls.Add(this.Button64);
            this.TabPage3.Controls.Add(this.TandCTextBox);
            this.TabPage3.Controls.Add(this.Button41);
            this.TabPage3.Controls.Add(this.PrintModeComboBox);
            this.TabPage3.Controls.Add(this.Label3);
            this.TabPage3.Controls.Add(this.Button47);
            this.TabPage3.Controls.Add(this.Button48);
            this.TabPage3.Controls.Add(this.Button49);
            this.TabPage3.Controls.Add(this.Button50);
            this.TabPage3.Controls.Add(this.Button51);
            this.TabPage3.Controls.Add(this.Button45);
            this.TabPage3.Controls.Add(this.DefaultPrintTemplateComboBox);
            this.TabPage3.Controls.Add(this.VoucherHeadTextBox);
            this.TabPage3.Controls.Add(this.VCToHeadTextBox);
            this.TabPage3.Controls.Add(this.VCNoHeadTextBox);
            this.TabPage3.Controls.Add(this.PrefixTextBox);
            this.TabPage3.Controls.Add(this.SuffixTextBox);
            this.TabPage3.Controls.Add(zeroValueItemEntryLabel);
            this.TabPage3.Controls.Add(this.ZeroValueItemEntryTextBox);
            this.TabPage3.Location = new System.Drawing.Point(4, 25);
            this.TabPage3.Name = "TabPage3";
            this.TabPage3.Padding = new System.Windows.Forms.Padding(3);
            this.TabPage3.Size = new System.Drawing.Size(462, 531);
            this.TabPage3.TabIndex = 2;
            this.TabPage3.Text = "Print Settings";
            this.TabPage3.UseVisualStyleBackColor = true;
            // 
            // LastVcNoBTextBox
            // 
            this.LastVcNoBTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "LastVcNoB", true));
            this.LastVcNoBTextBox.Location = new System.Drawing.Point(233, 259);
            this.LastVcNoBTextBox.Name = "LastVcNoBTextBox";
            this.LastVcNoBTextBox.Size = new System.Drawing.Size(90, 20);
            this.LastVcNoBTextBox.TabIndex = 348;
            // 
            // Button74
            // 
            this.Button74.BackColor = System.Drawing.Color.Teal;
            this.Button74.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button74.FlatAppearance.BorderSize = 0;
            this.Button74.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button74.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button74.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button74.ForeColor = System.Drawing.Color.White;
            this.Button74.Location = new System.Drawing.Point(137, 259);
            this.Button74.Name = "Button74";
            this.Button74.Size = new System.Drawing.Size(96, 20);
            this.Button74.TabIndex = 347;
            this.Button74.Text = "StartVC Number ";
            this.Button74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button74.UseVisualStyleBackColor = false;
            // 
            // PrintSaveBtn
            // 
            this.PrintSaveBtn.BackColor = System.Drawing.Color.Teal;
            this.PrintSaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.PrintSaveBtn.FlatAppearance.BorderSize = 0;
            this.PrintSaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.PrintSaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.PrintSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.PrintSaveBtn.ForeColor = System.Drawing.Color.White;
            this.PrintSaveBtn.Location = new System.Drawing.Point(116, 386);
            this.PrintSaveBtn.Name = "PrintSaveBtn";
            this.PrintSaveBtn.Size = new System.Drawing.Size(327, 26);
            this.PrintSaveBtn.TabIndex = 346;
            this.PrintSaveBtn.Text = "Save";
            this.PrintSaveBtn.UseVisualStyleBackColor = false;
            // 
            // PrintDefaultBtn
            // 
            this.PrintDefaultBtn.BackColor = System.Drawing.Color.Teal;
            this.PrintDefaultBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.PrintDefaultBtn.FlatAppearance.BorderSize = 0;
            this.PrintDefaultBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.PrintDefaultBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.PrintDefaultBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.PrintDefaultBtn.ForeColor = System.Drawing.Color.White;
            this.PrintDefaultBtn.Location = new System.Drawing.Point(14, 386);
            this.PrintDefaultBtn.Name = "PrintDefaultBtn";
            this.PrintDefaultBtn.Size = new System.Drawing.Size(101, 26);
            this.PrintDefaultBtn.TabIndex = 345;
            this.PrintDefaultBtn.Text = "Default";
            this.PrintDefaultBtn.UseVisualStyleBackColor = false;
            // 
            // LinkLabel1
            // 
            this.LinkLabel1.AutoSize = true;
            this.LinkLabel1.Location = new System.Drawing.Point(359, 105);
            this.LinkLabel1.Name = "LinkLabel1";
            this.LinkLabel1.Size = new System.Drawing.Size(84, 13);
            this.LinkLabel1.TabIndex = 152;
            this.LinkLabel1.TabStop = true;
            this.LinkLabel1.Text = "Printer Selection";
            this.LinkLabel1.Visible = false;
            // 
            // Button64
            // 
            this.Button64.BackColor = System.Drawing.Color.Teal;
            this.Button64.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button64.FlatAppearance.BorderSize = 0;
            this.Button64.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button64.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button64.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button64.ForeColor = System.Drawing.Color.White;
            this.Button64.Location = new System.Drawing.Point(15, 288);
            this.Button64.Name = "Button64";
            this.Button64.Size = new System.Drawing.Size(428, 20);
            this.Button64.TabIndex = 151;
            this.Button64.Text = "Terms And Conditions";
            this.Button64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button64.UseVisualStyleBackColor = false;
            // 
            // TandCTextBox
            // 
            this.TandCTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "TandC", true));
            this.TandCTextBox.Location = new System.Drawing.Point(15, 308);
            this.TandCTextBox.Multiline = true;
            this.TandCTextBox.Name = "TandCTextBox";
            this.TandCTextBox.Size = new System.Drawing.Size(428, 72);
            this.TandCTextBox.TabIndex = 150;
            // 
            // Button41
            // 
            this.Button41.BackColor = System.Drawing.Color.Teal;
            this.Button41.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button41.FlatAppearance.BorderSize = 0;
            this.Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button41.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button41.ForeColor = System.Drawing.Color.White;
            this.Button41.Location = new System.Drawing.Point(14, 121);
            this.Button41.Name = "Button41";
            this.Button41.Size = new System.Drawing.Size(174, 21);
            this.Button41.TabIndex = 149;
            this.Button41.Text = "Default Print Mode";
            this.Button41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button41.UseVisualStyleBackColor = false;
            // 
            // PrintModeComboBox
            // 
            this.PrintModeComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "PrintMode", true));
            this.PrintModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.PrintModeComboBox.FormattingEnabled = true;
            this.PrintModeComboBox.Items.AddRange(new object[] {
            "Show Print Preview",
            "Save Without Print",
            "Quick Window Print",
            "Quick Roll Invoice 01",
            "Quick Roll Invoice BH"});
            this.PrintModeComboBox.Location = new System.Drawing.Point(188, 121);
            this.PrintModeComboBox.Name = "PrintModeComboBox";
            this.PrintModeComboBox.Size = new System.Drawing.Size(255, 21);
            this.PrintModeComboBox.TabIndex = 148;
            // 
            // Label3
            // 
            this.Label3.AutoSize = true;
            this.Label3.Font = new System.Drawing.Font("Arial", 15.75f, (FontStyle.Bold | FontStyle.Underline), GraphicsUnit.Point, Conversions.ToByte(0));
            this.Label3.ForeColor = System.Drawing.Color.Teal;
            this.Label3.Location = new System.Drawing.Point(160, 73);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(146, 24);
            this.Label3.TabIndex = 147;
            this.Label3.Text = "Print Settings";
            // 
            // Button47
            // 
            this.Button47.BackColor = System.Drawing.Color.Teal;
            this.Button47.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button47.FlatAppearance.BorderSize = 0;
            this.Button47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button47.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button47.ForeColor = System.Drawing.Color.White;
            this.Button47.Location = new System.Drawing.Point(327, 259);
            this.Button47.Name = "Button47";
            this.Button47.Size = new System.Drawing.Size(47, 20);
            this.Button47.TabIndex = 146;
            this.Button47.Text = "After";
            this.Button47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button47.UseVisualStyleBackColor = false;
            // 
            // Button48
            // 
            this.Button48.BackColor = System.Drawing.Color.Teal;
            this.Button48.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button48.FlatAppearance.BorderSize = 0;
            this.Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button48.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button48.ForeColor = System.Drawing.Color.White;
            this.Button48.Location = new System.Drawing.Point(15, 259);
            this.Button48.Name = "Button48";
            this.Button48.Size = new System.Drawing.Size(47, 20);
            this.Button48.TabIndex = 145;
            this.Button48.Text = "Before";
            this.Button48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button48.UseVisualStyleBackColor = false;
            // 
            // Button49
            // 
            this.Button49.BackColor = System.Drawing.Color.Teal;
            this.Button49.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button49.FlatAppearance.BorderSize = 0;
            this.Button49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button49.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button49.ForeColor = System.Drawing.Color.White;
            this.Button49.Location = new System.Drawing.Point(15, 231);
            this.Button49.Name = "Button49";
            this.Button49.Size = new System.Drawing.Size(174, 20);
            this.Button49.TabIndex = 144;
            this.Button49.Text = "Voucher No Head";
            this.Button49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button49.UseVisualStyleBackColor = false;
            // 
            // Button50
            // 
            this.Button50.BackColor = System.Drawing.Color.Teal;
            this.Button50.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button50.FlatAppearance.BorderSize = 0;
            this.Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button50.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button50.ForeColor = System.Drawing.Color.White;
            this.Button50.Location = new System.Drawing.Point(15, 205);
            this.Button50.Name = "Button50";
            this.Button50.Size = new System.Drawing.Size(174, 20);
            this.Button50.TabIndex = 143;
            this.Button50.Text = "To Head";
            this.Button50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button50.UseVisualStyleBackColor = false;
            // 
            // Button51
            // 
            this.Button51.BackColor = System.Drawing.Color.Teal;
            this.Button51.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button51.FlatAppearance.BorderSize = 0;
            this.Button51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button51.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button51.ForeColor = System.Drawing.Color.White;
            this.Button51.Location = new System.Drawing.Point(15, 178);
            this.Button51.Name = "Button51";
            this.Button51.Size = new System.Drawing.Size(174, 20);
            this.Button51.TabIndex = 142;
            this.Button51.Text = "Voucher Head";
            this.Button51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button51.UseVisualStyleBackColor = false;
            // 
            // Button45
            // 
            this.Button45.BackColor = System.Drawing.Color.Teal;
            this.Button45.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button45.FlatAppearance.BorderSize = 0;
            this.Button45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button45.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button45.ForeColor = System.Drawing.Color.White;
            this.Button45.Location = new System.Drawing.Point(15, 149);
            this.Button45.Name = "Button45";
            this.Button45.Size = new System.Drawing.Size(174, 21);
            this.Button45.TabIndex = 141;
            this.Button45.Text = "Default Print Template";
            this.Button45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button45.UseVisualStyleBackColor = false;
            // 
            // DefaultPrintTemplateComboBox
            // 
            this.DefaultPrintTemplateComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "DefaultPrintTemplate", true));
            this.DefaultPrintTemplateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.DefaultPrintTemplateComboBox.FormattingEnabled = true;
            this.DefaultPrintTemplateComboBox.Location = new System.Drawing.Point(188, 149);
            this.DefaultPrintTemplateComboBox.Name = "DefaultPrintTemplateComboBox";
            this.DefaultPrintTemplateComboBox.Size = new System.Drawing.Size(255, 21);
            this.DefaultPrintTemplateComboBox.TabIndex = 140;
            // 
            // VoucherHeadTextBox
            // 
            this.VoucherHeadTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "VoucherHead", true));
            this.VoucherHeadTextBox.Location = new System.Drawing.Point(188, 178);
            this.VoucherHeadTextBox.Name = "VoucherHeadTextBox";
            this.VoucherHeadTextBox.Size = new System.Drawing.Size(255, 20);
            this.VoucherHeadTextBox.TabIndex = 135;
            // 
            // VCToHeadTextBox
            // 
            this.VCToHeadTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "VCToHead", true));
            this.VCToHeadTextBox.Location = new System.Drawing.Point(188, 205);
            this.VCToHeadTextBox.Name = "VCToHeadTextBox";
            this.VCToHeadTextBox.Size = new System.Drawing.Size(255, 20);
            this.VCToHeadTextBox.TabIndex = 136;
            // 
            // VCNoHeadTextBox
            // 
            this.VCNoHeadTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "VCNoHead", true));
            this.VCNoHeadTextBox.Location = new System.Drawing.Point(188, 231);
            this.VCNoHeadTextBox.Name = "VCNoHeadTextBox";
            this.VCNoHeadTextBox.Size = new System.Drawing.Size(255, 20);
            this.VCNoHeadTextBox.TabIndex = 137;
            // 
            // PrefixTextBox
            // 
            this.PrefixTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "Prefix", true));
            this.PrefixTextBox.Location = new System.Drawing.Point(62, 259);
            this.PrefixTextBox.Name = "PrefixTextBox";
            this.PrefixTextBox.Size = new System.Drawing.Size(69, 20);
            this.PrefixTextBox.TabIndex = 138;
            // 
            // SuffixTextBox
            // 
            this.SuffixTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "Suffix", true));
            this.SuffixTextBox.Location = new System.Drawing.Point(374, 259);
            this.SuffixTextBox.Name = "SuffixTextBox";
            this.SuffixTextBox.Size = new System.Drawing.Size(69, 20);
            this.SuffixTextBox.TabIndex = 139;
            // 
            // ZeroValueItemEntryTextBox
            // 
            this.ZeroValueItemEntryTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "ZeroValueItemEntry", true));
            this.ZeroValueItemEntryTextBox.Location = new System.Drawing.Point(982, 44);
            this.ZeroValueItemEntryTextBox.Name = "ZeroValueItemEntryTextBox";
            this.ZeroValueItemEntryTextBox.Size = new System.Drawing.Size(100, 20);
            this.ZeroValueItemEntryTextBox.TabIndex = 109;
            // 
            // TabPage4
            // 
            this.TabPage4.AutoScroll = true;
            this.TabPage4.Controls.Add(this.Button2);
            this.TabPage4.Controls.Add(this.PriceListSelectionComboBox);
            this.TabPage4.Controls.Add(this.Button89);
            this.TabPage4.Controls.Add(this.DefaultSearchFocusComboBox);
            this.TabPage4.Controls.Add(this.DefTAXCatShortNoComboBox);
            this.TabPage4.Controls.Add(this.Button81);
            this.TabPage4.Controls.Add(this.VcDefSaveBtn);
            this.TabPage4.Controls.Add(this.VcDefDefBtn);
            this.TabPage4.Controls.Add(this.Button44);
            this.TabPage4.Controls.Add(this.DefaultItemSearchModeComboBox);
            this.TabPage4.Controls.Add(this.Button75);
            this.TabPage4.Controls.Add(this.DefaultStkLocationComboBox);
            this.TabPage4.Controls.Add(this.TaxCalcModeComboBox);
            this.TabPage4.Controls.Add(this.Button65);
            this.TabPage4.Controls.Add(this.Label4);
            this.TabPage4.Controls.Add(this.Button53);
            this.TabPage4.Controls.Add(this.Button52);
            this.TabPage4.Controls.Add(this.Button46);
            this.TabPage4.Controls.Add(this.DefMOPComboBox);
            this.TabPage4.Controls.Add(this.DefEmployeeComboBox);
            this.TabPage4.Controls.Add(this.DefPriceListComboBox);
            this.TabPage4.Location = new System.Drawing.Point(4, 25);
            this.TabPage4.Name = "TabPage4";
            this.TabPage4.Padding = new System.Windows.Forms.Padding(3);
            this.TabPage4.Size = new System.Drawing.Size(462, 531);
            this.TabPage4.TabIndex = 3;
            this.TabPage4.Text = "Defaults";
            this.TabPage4.UseVisualStyleBackColor = true;
            // 
            // Button2
            // 
            this.Button2.BackColor = System.Drawing.Color.Teal;
            this.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button2.FlatAppearance.BorderSize = 0;
            this.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button2.ForeColor = System.Drawing.Color.White;
            this.Button2.Location = new System.Drawing.Point(27, 156);
            this.Button2.Name = "Button2";
            this.Button2.Size = new System.Drawing.Size(174, 21);
            this.Button2.TabIndex = 353;
            this.Button2.Text = "Price List Selection";
            this.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button2.UseVisualStyleBackColor = false;
            // 
            // PriceListSelectionComboBox
            // 
            this.PriceListSelectionComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "PriceListSelection", true));
            this.PriceListSelectionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.PriceListSelectionComboBox.FormattingEnabled = true;
            this.PriceListSelectionComboBox.Items.AddRange(new object[] {
            "Enable",
            "Disable"});
            this.PriceListSelectionComboBox.Location = new System.Drawing.Point(201, 156);
            this.PriceListSelectionComboBox.Name = "PriceListSelectionComboBox";
            this.PriceListSelectionComboBox.Size = new System.Drawing.Size(231, 21);
            this.PriceListSelectionComboBox.TabIndex = 1;
            // 
            // Button89
            // 
            this.Button89.BackColor = System.Drawing.Color.Teal;
            this.Button89.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button89.FlatAppearance.BorderSize = 0;
            this.Button89.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button89.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button89.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button89.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button89.ForeColor = System.Drawing.Color.White;
            this.Button89.Location = new System.Drawing.Point(27, 345);
            this.Button89.Name = "Button89";
            this.Button89.Size = new System.Drawing.Size(174, 21);
            this.Button89.TabIndex = 352;
            this.Button89.Text = "Default Search Focus";
            this.Button89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button89.UseVisualStyleBackColor = false;
            // 
            // DefaultSearchFocusComboBox
            // 
            this.DefaultSearchFocusComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "DefaultSearchFocus", true));
            this.DefaultSearchFocusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.DefaultSearchFocusComboBox.FormattingEnabled = true;
            this.DefaultSearchFocusComboBox.Items.AddRange(new object[] {
            "Item Search",
            "Party Search"});
            this.DefaultSearchFocusComboBox.Location = new System.Drawing.Point(201, 345);
            this.DefaultSearchFocusComboBox.Name = "DefaultSearchFocusComboBox";
            this.DefaultSearchFocusComboBox.Size = new System.Drawing.Size(231, 21);
            this.DefaultSearchFocusComboBox.TabIndex = 351;
            // 
            // DefTAXCatShortNoComboBox
            // 
            this.DefTAXCatShortNoComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "DefTAXCatShortNo", true));
            this.DefTAXCatShortNoComboBox.DataSource = this.TaxCategoryHeadBindingSource;
            this.DefTAXCatShortNoComboBox.DisplayMember = "TAXCatShorName";
            this.DefTAXCatShortNoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.DefTAXCatShortNoComboBox.FormattingEnabled = true;
            this.DefTAXCatShortNoComboBox.Location = new System.Drawing.Point(201, 318);
            this.DefTAXCatShortNoComboBox.Name = "DefTAXCatShortNoComboBox";
            this.DefTAXCatShortNoComboBox.Size = new System.Drawing.Size(231, 21);
            this.DefTAXCatShortNoComboBox.TabIndex = 350;
            // 
            // TaxCategoryHeadBindingSource
            // 
            this.TaxCategoryHeadBindingSource.DataMember = "TaxCategoryHead";
            this.TaxCategoryHeadBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // Button81
            // 
            this.Button81.BackColor = System.Drawing.Color.Teal;
            this.Button81.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button81.FlatAppearance.BorderSize = 0;
            this.Button81.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button81.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button81.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button81.ForeColor = System.Drawing.Color.White;
            this.Button81.Location = new System.Drawing.Point(27, 318);
            this.Button81.Name = "Button81";
            this.Button81.Size = new System.Drawing.Size(174, 21);
            this.Button81.TabIndex = 349;
            this.Button81.Text = "Default TAX Category";
            this.Button81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button81.UseVisualStyleBackColor = false;
            // 
            // VcDefSaveBtn
            // 
            this.VcDefSaveBtn.BackColor = System.Drawing.Color.Teal;
            this.VcDefSaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.VcDefSaveBtn.FlatAppearance.BorderSize = 0;
            this.VcDefSaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.VcDefSaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.VcDefSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.VcDefSaveBtn.ForeColor = System.Drawing.Color.White;
            this.VcDefSaveBtn.Location = new System.Drawing.Point(126, 372);
            this.VcDefSaveBtn.Name = "VcDefSaveBtn";
            this.VcDefSaveBtn.Size = new System.Drawing.Size(306, 26);
            this.VcDefSaveBtn.TabIndex = 348;
            this.VcDefSaveBtn.Text = "Save";
            this.VcDefSaveBtn.UseVisualStyleBackColor = false;
            // 
            // VcDefDefBtn
            // 
            this.VcDefDefBtn.BackColor = System.Drawing.Color.Teal;
            this.VcDefDefBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.VcDefDefBtn.FlatAppearance.BorderSize = 0;
            this.VcDefDefBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.VcDefDefBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.VcDefDefBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.VcDefDefBtn.ForeColor = System.Drawing.Color.White;
            this.VcDefDefBtn.Location = new System.Drawing.Point(27, 372);
            this.VcDefDefBtn.Name = "VcDefDefBtn";
            this.VcDefDefBtn.Size = new System.Drawing.Size(98, 26);
            this.VcDefDefBtn.TabIndex = 347;
            this.VcDefDefBtn.Text = "Default";
            this.VcDefDefBtn.UseVisualStyleBackColor = false;
            // 
            // Button44
            // 
            this.Button44.BackColor = System.Drawing.Color.Teal;
            this.Button44.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button44.FlatAppearance.BorderSize = 0;
            this.Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button44.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button44.ForeColor = System.Drawing.Color.White;
            this.Button44.Location = new System.Drawing.Point(27, 290);
            this.Button44.Name = "Button44";
            this.Button44.Size = new System.Drawing.Size(174, 21);
            this.Button44.TabIndex = 154;
            this.Button44.Text = "Default Item Search Mode";
            this.Button44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button44.UseVisualStyleBackColor = false;
            // 
            // DefaultItemSearchModeComboBox
            // 
            this.DefaultItemSearchModeComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "DefaultItemSearchMode", true));
            this.DefaultItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.DefaultItemSearchModeComboBox.FormattingEnabled = true;
            this.DefaultItemSearchModeComboBox.Items.AddRange(new object[] {
            "Item Name Search",
            "Anywhere Search",
            "Item Code Smart Search",
            "Item Code Search",
            "Barcode Scan",
            "Tax Class / HSN Search",
            "Def Language Search",
            "Batch Code Scan",
            "Description Search"});
            this.DefaultItemSearchModeComboBox.Location = new System.Drawing.Point(201, 290);
            this.DefaultItemSearchModeComboBox.Name = "DefaultItemSearchModeComboBox";
            this.DefaultItemSearchModeComboBox.Size = new System.Drawing.Size(231, 21);
            this.DefaultItemSearchModeComboBox.TabIndex = 153;
            // 
            // Button75
            // 
            this.Button75.BackColor = System.Drawing.Color.Teal;
            this.Button75.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button75.FlatAppearance.BorderSize = 0;
            this.Button75.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button75.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button75.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button75.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button75.ForeColor = System.Drawing.Color.White;
            this.Button75.Location = new System.Drawing.Point(27, 263);
            this.Button75.Name = "Button75";
            this.Button75.Size = new System.Drawing.Size(174, 21);
            this.Button75.TabIndex = 152;
            this.Button75.Text = "Default Stock Location";
            this.Button75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button75.UseVisualStyleBackColor = false;
            // 
            // DefaultStkLocationComboBox
            // 
            this.DefaultStkLocationComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "DefaultStkLocation", true));
            this.DefaultStkLocationComboBox.DataSource = this.StockLocationHeadBindingSource;
            this.DefaultStkLocationComboBox.DisplayMember = "StockLocationName";
            this.DefaultStkLocationComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.DefaultStkLocationComboBox.FormattingEnabled = true;
            this.DefaultStkLocationComboBox.Location = new System.Drawing.Point(201, 263);
            this.DefaultStkLocationComboBox.Name = "DefaultStkLocationComboBox";
            this.DefaultStkLocationComboBox.Size = new System.Drawing.Size(231, 21);
            this.DefaultStkLocationComboBox.TabIndex = 151;
            // 
            // StockLocationHeadBindingSource
            // 
            this.StockLocationHeadBindingSource.DataMember = "StockLocationHead";
            this.StockLocationHeadBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // TaxCalcModeComboBox
            // 
            this.TaxCalcModeComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "TaxCalcMode", true));
            this.TaxCalcModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.TaxCalcModeComboBox.FormattingEnabled = true;
            this.TaxCalcModeComboBox.Items.AddRange(new object[] {
            "Rate Excluded Tax",
            "Rate Included Tax",
            "Without Tax"});
            this.TaxCalcModeComboBox.Location = new System.Drawing.Point(201, 236);
            this.TaxCalcModeComboBox.Name = "TaxCalcModeComboBox";
            this.TaxCalcModeComboBox.Size = new System.Drawing.Size(231, 21);
            this.TaxCalcModeComboBox.TabIndex = 150;
            // 
            // Button65
            // 
            this.Button65.BackColor = System.Drawing.Color.Teal;
            this.Button65.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button65.FlatAppearance.BorderSize = 0;
            this.Button65.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button65.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button65.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button65.ForeColor = System.Drawing.Color.White;
            this.Button65.Location = new System.Drawing.Point(27, 236);
            this.Button65.Name = "Button65";
            this.Button65.Size = new System.Drawing.Size(174, 21);
            this.Button65.TabIndex = 149;
            this.Button65.Text = "Default Tax Calculation Mode";
            this.Button65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button65.UseVisualStyleBackColor = false;
            // 
            // Label4
            // 
            this.Label4.AutoSize = true;
            this.Label4.Font = new System.Drawing.Font("Arial", 15.75f, (FontStyle.Bold | FontStyle.Underline), GraphicsUnit.Point, Conversions.ToByte(0));
            this.Label4.ForeColor = System.Drawing.Color.Teal;
            this.Label4.Location = new System.Drawing.Point(193, 91);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(93, 24);
            this.Label4.TabIndex = 148;
            this.Label4.Text = "Defaults";
            // 
            // Button53
            // 
            this.Button53.BackColor = System.Drawing.Color.Teal;
            this.Button53.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button53.FlatAppearance.BorderSize = 0;
            this.Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button53.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button53.ForeColor = System.Drawing.Color.White;
            this.Button53.Location = new System.Drawing.Point(27, 209);
            this.Button53.Name = "Button53";
            this.Button53.Size = new System.Drawing.Size(174, 21);
            this.Button53.TabIndex = 138;
            this.Button53.Text = "Default Mode Of Payment";
            this.Button53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button53.UseVisualStyleBackColor = false;
            // 
            // Button52
            // 
            this.Button52.BackColor = System.Drawing.Color.Teal;
            this.Button52.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button52.FlatAppearance.BorderSize = 0;
            this.Button52.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button52.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button52.ForeColor = System.Drawing.Color.White;
            this.Button52.Location = new System.Drawing.Point(27, 182);
            this.Button52.Name = "Button52";
            this.Button52.Size = new System.Drawing.Size(174, 21);
            this.Button52.TabIndex = 137;
            this.Button52.Text = "Default Employee";
            this.Button52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button52.UseVisualStyleBackColor = false;
            // 
            // Button46
            // 
            this.Button46.BackColor = System.Drawing.Color.Teal;
            this.Button46.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button46.FlatAppearance.BorderSize = 0;
            this.Button46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button46.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button46.ForeColor = System.Drawing.Color.White;
            this.Button46.Location = new System.Drawing.Point(27, 130);
            this.Button46.Name = "Button46";
            this.Button46.Size = new System.Drawing.Size(174, 21);
            this.Button46.TabIndex = 136;
            this.Button46.Text = "Default Price List";
            this.Button46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button46.UseVisualStyleBackColor = false;
            // 
            // DefMOPComboBox
            // 
            this.DefMOPComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "DefMOP", true));
            this.DefMOPComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.DefMOPComboBox.FormattingEnabled = true;
            this.DefMOPComboBox.Items.AddRange(new object[] {
            "Cash",
            "Credit",
            "Bank",
            "Mixed",
            "None"});
            this.DefMOPComboBox.Location = new System.Drawing.Point(201, 209);
            this.DefMOPComboBox.Name = "DefMOPComboBox";
            this.DefMOPComboBox.Size = new System.Drawing.Size(231, 21);
            this.DefMOPComboBox.TabIndex = 135;
            // 
            // DefEmployeeComboBox
            // 
            this.DefEmployeeComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "DefEmployee", true));
            this.DefEmployeeComboBox.DataSource = this.LedgerHeadTblBindingSource;
            this.DefEmployeeComboBox.DisplayMember = "LedName";
            this.DefEmployeeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.DefEmployeeComboBox.FormattingEnabled = true;
            this.DefEmployeeComboBox.Location = new System.Drawing.Point(201, 182);
            this.DefEmployeeComboBox.Name = "DefEmployeeComboBox";
            this.DefEmployeeComboBox.Size = new System.Drawing.Size(231, 21);
            this.DefEmployeeComboBox.TabIndex = 134;
            // 
            // LedgerHeadTblBindingSource
            // 
            this.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl";
            this.LedgerHeadTblBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // DefPriceListComboBox
            // 
            this.DefPriceListComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "DefPriceList", true));
            this.DefPriceListComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.DefPriceListComboBox.FormattingEnabled = true;
            this.DefPriceListComboBox.Items.AddRange(new object[] {
            "Cost Price",
            "Retail Price",
            "WholeSale Price",
            "Maximum Retail Price",
            "PriceList01",
            "PriceList02",
            "PriceList03",
            "PriceList04",
            "PriceList05"});
            this.DefPriceListComboBox.Location = new System.Drawing.Point(201, 130);
            this.DefPriceListComboBox.Name = "DefPriceListComboBox";
            this.DefPriceListComboBox.Size = new System.Drawing.Size(231, 21);
            this.DefPriceListComboBox.TabIndex = 133;
            // 
            // TabPage6
            // 
            this.TabPage6.AutoScroll = true;
            this.TabPage6.Controls.Add(this.LinkLabel2);
            this.TabPage6.Controls.Add(this.SMSTemplateIDComboBox);
            this.TabPage6.Controls.Add(this.Button82);
            this.TabPage6.Controls.Add(this.Label6);
            this.TabPage6.Controls.Add(this.Button80);
            this.TabPage6.Controls.Add(this.Button79);
            this.TabPage6.Controls.Add(this.Button77);
            this.TabPage6.Controls.Add(this.SMSTextTextBox1);
            this.TabPage6.Controls.Add(this.SMSActionComboBox);
            this.TabPage6.Location = new System.Drawing.Point(4, 25);
            this.TabPage6.Name = "TabPage6";
            this.TabPage6.Padding = new System.Windows.Forms.Padding(3);
            this.TabPage6.Size = new System.Drawing.Size(462, 531);
            this.TabPage6.TabIndex = 5;
            this.TabPage6.Text = "SMSSettings";
            this.TabPage6.UseVisualStyleBackColor = true;
            // 
            // LinkLabel2
            // 
            this.LinkLabel2.AutoSize = true;
            this.LinkLabel2.BackColor = System.Drawing.SystemColors.ControlLight;
            this.LinkLabel2.Location = new System.Drawing.Point(383, 182);
            this.LinkLabel2.Name = "LinkLabel2";
            this.LinkLabel2.Size = new System.Drawing.Size(29, 13);
            this.LinkLabel2.TabIndex = 454;
            this.LinkLabel2.TabStop = true;
            this.LinkLabel2.Text = "New";
            // 
            // SMSTemplateIDComboBox
            // 
            this.SMSTemplateIDComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "SMSTemplateID", true));
            this.SMSTemplateIDComboBox.DataSource = this.SMSTemplateTBLBindingSource;
            this.SMSTemplateIDComboBox.DisplayMember = "SMSTemplateID";
            this.SMSTemplateIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.SMSTemplateIDComboBox.FormattingEnabled = true;
            this.SMSTemplateIDComboBox.Location = new System.Drawing.Point(155, 197);
            this.SMSTemplateIDComboBox.Name = "SMSTemplateIDComboBox";
            this.SMSTemplateIDComboBox.Size = new System.Drawing.Size(274, 21);
            this.SMSTemplateIDComboBox.TabIndex = 455;
            // 
            // SMSTemplateTBLBindingSource
            // 
            this.SMSTemplateTBLBindingSource.DataMember = "SMSTemplateTBL";
            this.SMSTemplateTBLBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // Button82
            // 
            this.Button82.BackColor = System.Drawing.Color.Teal;
            this.Button82.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button82.FlatAppearance.BorderSize = 0;
            this.Button82.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button82.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button82.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button82.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button82.ForeColor = System.Drawing.Color.White;
            this.Button82.Location = new System.Drawing.Point(27, 197);
            this.Button82.Name = "Button82";
            this.Button82.Size = new System.Drawing.Size(128, 21);
            this.Button82.TabIndex = 354;
            this.Button82.Text = "Template";
            this.Button82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button82.UseVisualStyleBackColor = false;
            // 
            // Label6
            // 
            this.Label6.AutoSize = true;
            this.Label6.Font = new System.Drawing.Font("Arial", 15.75f, (FontStyle.Bold | FontStyle.Underline), GraphicsUnit.Point, Conversions.ToByte(0));
            this.Label6.ForeColor = System.Drawing.Color.Teal;
            this.Label6.Location = new System.Drawing.Point(166, 116);
            this.Label6.Name = "Label6";
            this.Label6.Size = new System.Drawing.Size(144, 24);
            this.Label6.TabIndex = 352;
            this.Label6.Text = "SMS Settings";
            // 
            // Button80
            // 
            this.Button80.BackColor = System.Drawing.Color.Teal;
            this.Button80.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button80.FlatAppearance.BorderSize = 0;
            this.Button80.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.Button80.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.Button80.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button80.ForeColor = System.Drawing.Color.White;
            this.Button80.Location = new System.Drawing.Point(27, 364);
            this.Button80.Name = "Button80";
            this.Button80.Size = new System.Drawing.Size(402, 26);
            this.Button80.TabIndex = 351;
            this.Button80.Text = "Save";
            this.Button80.UseVisualStyleBackColor = false;
            // 
            // Button79
            // 
            this.Button79.BackColor = System.Drawing.Color.Teal;
            this.Button79.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button79.FlatAppearance.BorderSize = 0;
            this.Button79.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button79.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button79.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button79.ForeColor = System.Drawing.Color.White;
            this.Button79.Location = new System.Drawing.Point(27, 227);
            this.Button79.Name = "Button79";
            this.Button79.Size = new System.Drawing.Size(402, 21);
            this.Button79.TabIndex = 125;
            this.Button79.Text = "SMS Text";
            this.Button79.UseVisualStyleBackColor = false;
            // 
            // Button77
            // 
            this.Button77.BackColor = System.Drawing.Color.Teal;
            this.Button77.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button77.FlatAppearance.BorderSize = 0;
            this.Button77.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button77.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button77.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button77.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button77.ForeColor = System.Drawing.Color.White;
            this.Button77.Location = new System.Drawing.Point(27, 167);
            this.Button77.Name = "Button77";
            this.Button77.Size = new System.Drawing.Size(128, 21);
            this.Button77.TabIndex = 123;
            this.Button77.Text = "Action";
            this.Button77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button77.UseVisualStyleBackColor = false;
            // 
            // SMSTextTextBox1
            // 
            this.SMSTextTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.SMSTextTextBox1.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "SMSText", true));
            this.SMSTextTextBox1.Location = new System.Drawing.Point(27, 248);
            this.SMSTextTextBox1.Multiline = true;
            this.SMSTextTextBox1.Name = "SMSTextTextBox1";
            this.SMSTextTextBox1.Size = new System.Drawing.Size(402, 110);
            this.SMSTextTextBox1.TabIndex = 5;
            // 
            // SMSActionComboBox
            // 
            this.SMSActionComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "SMSAction", true));
            this.SMSActionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.SMSActionComboBox.FormattingEnabled = true;
            this.SMSActionComboBox.Items.AddRange(new object[] {
            "Dont Send",
            "Automatically Send SMS",
            "Confirm Before Sending SMS"});
            this.SMSActionComboBox.Location = new System.Drawing.Point(155, 167);
            this.SMSActionComboBox.Name = "SMSActionComboBox";
            this.SMSActionComboBox.Size = new System.Drawing.Size(274, 21);
            this.SMSActionComboBox.TabIndex = 3;
            // 
            // Button78
            // 
            this.Button78.BackColor = System.Drawing.Color.Teal;
            this.Button78.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button78.FlatAppearance.BorderSize = 0;
            this.Button78.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button78.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button78.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button78.ForeColor = System.Drawing.Color.White;
            this.Button78.Location = new System.Drawing.Point(212, 650);
            this.Button78.Name = "Button78";
            this.Button78.Size = new System.Drawing.Size(128, 21);
            this.Button78.TabIndex = 124;
            this.Button78.Text = "Sending Mode";
            this.Button78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button78.UseVisualStyleBackColor = false;
            // 
            // SMSSendingModeComboBox
            // 
            this.SMSSendingModeComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "SMSSendingMode", true));
            this.SMSSendingModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.SMSSendingModeComboBox.FormattingEnabled = true;
            this.SMSSendingModeComboBox.Items.AddRange(new object[] {
            "Pre Set SMS Only",
            "Pre Set SMS With Voucher Details"});
            this.SMSSendingModeComboBox.Location = new System.Drawing.Point(340, 650);
            this.SMSSendingModeComboBox.Name = "SMSSendingModeComboBox";
            this.SMSSendingModeComboBox.Size = new System.Drawing.Size(274, 21);
            this.SMSSendingModeComboBox.TabIndex = 1;
            // 
            // VcSetIDTextBox
            // 
            this.VcSetIDTextBox.BackColor = System.Drawing.SystemColors.Control;
            this.VcSetIDTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "VcSetID", true));
            this.VcSetIDTextBox.Enabled = false;
            this.VcSetIDTextBox.Location = new System.Drawing.Point(1033, 517);
            this.VcSetIDTextBox.Name = "VcSetIDTextBox";
            this.VcSetIDTextBox.Size = new System.Drawing.Size(176, 20);
            this.VcSetIDTextBox.TabIndex = 1;
            // 
            // VoucherTypeTextBox
            // 
            this.VoucherTypeTextBox.BackColor = System.Drawing.SystemColors.Control;
            this.VoucherTypeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "VoucherType", true));
            this.VoucherTypeTextBox.Enabled = false;
            this.VoucherTypeTextBox.Location = new System.Drawing.Point(1033, 543);
            this.VoucherTypeTextBox.Name = "VoucherTypeTextBox";
            this.VoucherTypeTextBox.Size = new System.Drawing.Size(176, 20);
            this.VoucherTypeTextBox.TabIndex = 3;
            // 
            // VoucherNameTextBox
            // 
            this.VoucherNameTextBox.BackColor = System.Drawing.SystemColors.Control;
            this.VoucherNameTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "VoucherName", true));
            this.VoucherNameTextBox.Enabled = false;
            this.VoucherNameTextBox.Location = new System.Drawing.Point(1055, 569);
            this.VoucherNameTextBox.Name = "VoucherNameTextBox";
            this.VoucherNameTextBox.Size = new System.Drawing.Size(154, 20);
            this.VoucherNameTextBox.TabIndex = 5;
            // 
            // VoucherSettingTBLTableAdapter
            // 
            this.VoucherSettingTBLTableAdapter.ClearBeforeFill = true;
            // 
            // TableAdapterManager
            // 
            this.TableAdapterManager.AccountGroupHeadTableAdapter = null;
            this.TableAdapterManager.AccountUndersTblTableAdapter = null;
            this.TableAdapterManager.AccTBtblTableAdapter = null;
            this.TableAdapterManager.ActivityMonitor2TableAdapter = null;
            this.TableAdapterManager.AlternativeItemsTableAdapter = null;
            this.TableAdapterManager.AreaPartyTBLTableAdapter = null;
            this.TableAdapterManager.AttachDocTblTableAdapter = null;
            this.TableAdapterManager.BackupDataSetBeforeUpdate = false;
            this.TableAdapterManager.BalanceSheetAssetsTableAdapter = null;
            this.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = null;
            this.TableAdapterManager.BarcodeImageTblTableAdapter = null;
            this.TableAdapterManager.BatchAutoGenTableAdapter = null;
            this.TableAdapterManager.BatchHeadTableAdapter = null;
            this.TableAdapterManager.BranchHeadTblTableAdapter = null;
            this.TableAdapterManager.BudgetAssignTableAdapter = null;
            this.TableAdapterManager.BudgetMainTableAdapter = null;
            this.TableAdapterManager.BVSettleTableAdapter = null;
            this.TableAdapterManager.CategoryHeadTableAdapter = null;
            this.TableAdapterManager.ChartOfAccountsTableAdapter = null;
            this.TableAdapterManager.CLTraItmRptTableAdapter = null;
            this.TableAdapterManager.CLTraSingleRptTableAdapter = null;
            this.TableAdapterManager.CompanyTBLTableAdapter = null;
            this.TableAdapterManager.CounterClossingTableAdapter = null;
            this.TableAdapterManager.CounterTrSummaryTableAdapter = null;
            this.TableAdapterManager.CounterUserLoginTableAdapter = null;
            this.TableAdapterManager.CountryListTBLTableAdapter = null;
            this.TableAdapterManager.CurrencyHeadTableAdapter = null;
            this.TableAdapterManager.CusTAndCTableAdapter = null;
            this.TableAdapterManager.DataEntryUpdTableAdapter = null;
            this.TableAdapterManager.DaySummaryCategoryTableAdapter = null;
            this.TableAdapterManager.DaySummaryItemTableAdapter = null;
            this.TableAdapterManager.DBverTBLTableAdapter = null;
            this.TableAdapterManager.ERGTableAdapter = null;
            this.TableAdapterManager.FinancialYearTBLTableAdapter = null;
            this.TableAdapterManager.FTP_TblTableAdapter = null;
            this.TableAdapterManager.InquiryListTblTableAdapter = null;
            this.TableAdapterManager.InquiryStatusTblTableAdapter = null;
            this.TableAdapterManager.ItemAddonsTableAdapter = null;
            this.TableAdapterManager.ItemDescriptionTableAdapter = null;
            this.TableAdapterManager.ItemGroupTblTableAdapter = null;
            this.TableAdapterManager.ItemHeadSettingsTableAdapter = null;
            this.TableAdapterManager.ItemHeadTblTableAdapter = null;
            this.TableAdapterManager.KOTStatusTBLTableAdapter = null;
            this.TableAdapterManager.LedgerAllMainTableAdapter = null;
            this.TableAdapterManager.LedgerHeadTblTableAdapter = null;
            this.TableAdapterManager.LedgerMainTBLTableAdapter = null;
            this.TableAdapterManager.LedgerVoucherTBLTableAdapter = null;
            this.TableAdapterManager.ManufacturerTblTableAdapter = null;
            this.TableAdapterManager.MOPBankSummaryTableAdapter = null;
            this.TableAdapterManager.MOPCreditSummaryTableAdapter = null;
            this.TableAdapterManager.MOPEmployeeSummaryTableAdapter = null;
            this.TableAdapterManager.MOPSummaryTableAdapter = null;
            this.TableAdapterManager.MOPUserSummaryTableAdapter = null;
            this.TableAdapterManager.NotesTBLTableAdapter = null;
            this.TableAdapterManager.OrderMgmtTableAdapter = null;
            this.TableAdapterManager.OrderTBLTableAdapter = null;
            this.TableAdapterManager.PandLAccountTableAdapter = null;
            this.TableAdapterManager.PandLVerticalTBLTableAdapter = null;
            this.TableAdapterManager.PartyDataTableAdapter = null;
            this.TableAdapterManager.PayRollTableAdapter = null;
            this.TableAdapterManager.PhysicalInventoryRegisterTableAdapter = null;
            this.TableAdapterManager.PRAttendanceTBLTableAdapter = null;
            this.TableAdapterManager.PREmployeeTBLTableAdapter = null;
            this.TableAdapterManager.ProfitMarginTBLTableAdapter = null;
            this.TableAdapterManager.ProjectHeadTableAdapter = null;
            this.TableAdapterManager.ProjectItemHeadTableAdapter = null;
            this.TableAdapterManager.ProjectLabelsTBLTableAdapter = null;
            this.TableAdapterManager.RackHeadTblTableAdapter = null;
            this.TableAdapterManager.ReminderTableAdapter = null;
            this.TableAdapterManager.ReportTittleTableAdapter = null;
            this.TableAdapterManager.SectionsTBLTableAdapter = null;
            this.TableAdapterManager.SerialsLedTBLTableAdapter = null;
            this.TableAdapterManager.SerialsTBLTableAdapter = null;
            this.TableAdapterManager.ShiftsTableAdapter = null;
            this.TableAdapterManager.ShiftTenderTblTableAdapter = null;
            this.TableAdapterManager.SMSSettingsTBLTableAdapter = null;
            this.TableAdapterManager.SMSStoreTBLTableAdapter = null;
            this.TableAdapterManager.SMSTemplateTBLTableAdapter = null;
            this.TableAdapterManager.StateListTBLTableAdapter = null;
            this.TableAdapterManager.StkRptWidthRpTableAdapter = null;
            this.TableAdapterManager.StockLocationHeadTableAdapter = null;
            this.TableAdapterManager.StockOrderRequestTableAdapter = null;
            this.TableAdapterManager.SummarisedTraItmRptTableAdapter = null;
            this.TableAdapterManager.SummariseSingleRptTableAdapter = null;
            this.TableAdapterManager.TaxCategoryHeadTableAdapter = null;
            this.TableAdapterManager.TaxHeadTblTableAdapter = null;
            this.TableAdapterManager.TaxSummaryTBLTableAdapter = null;
            this.TableAdapterManager.TradingAccountTableAdapter = null;
            this.TableAdapterManager.TransactionSingleTBLTableAdapter = null;
            this.TableAdapterManager.TransactionsTBLTableAdapter = null;
            this.TableAdapterManager.TransactioRpdWidthTableAdapter = null;
            this.TableAdapterManager.UnitConvertionHeadTableAdapter = null;
            this.TableAdapterManager.UnitTblTableAdapter = null;
            this.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            this.TableAdapterManager.UserAcc2TableAdapter = null;
            this.TableAdapterManager.UsrPrmissTableAdapter = null;
            this.TableAdapterManager.VCRefHeadTableAdapter = null;
            this.TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            this.TableAdapterManager.VoucherSettingTBLTableAdapter = this.VoucherSettingTBLTableAdapter;
            this.TableAdapterManager.WIPStagesTableAdapter = null;
            this.TableAdapterManager.YearEndBalanceTBLTableAdapter = null;
            this.TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // VoucherSettingTBLBindingNavigator
            // 
            this.VoucherSettingTBLBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
            this.VoucherSettingTBLBindingNavigator.BindingSource = this.VoucherSettingTBLBindingSource;
            this.VoucherSettingTBLBindingNavigator.CountItem = this.BindingNavigatorCountItem;
            this.VoucherSettingTBLBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
            this.VoucherSettingTBLBindingNavigator.ImageScalingSize = new System.Drawing.Size(20, 20);
            this.VoucherSettingTBLBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.BindingNavigatorMoveFirstItem,
            this.BindingNavigatorMovePreviousItem,
            this.BindingNavigatorSeparator,
            this.BindingNavigatorPositionItem,
            this.BindingNavigatorCountItem,
            this.BindingNavigatorSeparator1,
            this.BindingNavigatorMoveNextItem,
            this.BindingNavigatorMoveLastItem,
            this.BindingNavigatorSeparator2,
            this.BindingNavigatorAddNewItem,
            this.BindingNavigatorDeleteItem,
            this.VoucherSettingTBLBindingNavigatorSaveItem});
            this.VoucherSettingTBLBindingNavigator.Location = new System.Drawing.Point(0, 0);
            this.VoucherSettingTBLBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
            this.VoucherSettingTBLBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
            this.VoucherSettingTBLBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
            this.VoucherSettingTBLBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
            this.VoucherSettingTBLBindingNavigator.Name = "VoucherSettingTBLBindingNavigator";
            this.VoucherSettingTBLBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
            this.VoucherSettingTBLBindingNavigator.Size = new System.Drawing.Size(1223, 25);
            this.VoucherSettingTBLBindingNavigator.TabIndex = 1;
            this.VoucherSettingTBLBindingNavigator.Text = "BindingNavigator1";
            this.VoucherSettingTBLBindingNavigator.Visible = false;
            // 
            // BindingNavigatorAddNewItem
            // 
            this.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorAddNewItem.Image = (System.Drawing.Image)(resources.GetObject("BindingNavigatorAddNewItem.Image"));
            this.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            this.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorAddNewItem.Size = new System.Drawing.Size(24, 22);
            this.BindingNavigatorAddNewItem.Text = "Add new";
            // 
            // BindingNavigatorCountItem
            // 
            this.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
            this.BindingNavigatorCountItem.Size = new System.Drawing.Size(35, 22);
            this.BindingNavigatorCountItem.Text = "of {0}";
            this.BindingNavigatorCountItem.ToolTipText = "Total number of items";
            // 
            // BindingNavigatorDeleteItem
            // 
            this.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorDeleteItem.Image = (System.Drawing.Image)(resources.GetObject("BindingNavigatorDeleteItem.Image"));
            this.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            this.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorDeleteItem.Size = new System.Drawing.Size(24, 22);
            this.BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // BindingNavigatorMoveFirstItem
            // 
            this.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveFirstItem.Image = (System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveFirstItem.Image"));
            this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(24, 22);
            this.BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            this.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMovePreviousItem.Image = (System.Drawing.Image)(resources.GetObject("BindingNavigatorMovePreviousItem.Image"));
            this.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            this.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMovePreviousItem.Size = new System.Drawing.Size(24, 22);
            this.BindingNavigatorMovePreviousItem.Text = "Move previous";
            // 
            // BindingNavigatorSeparator
            // 
            this.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
            this.BindingNavigatorSeparator.Size = new System.Drawing.Size(6, 25);
            // 
            // BindingNavigatorPositionItem
            // 
            this.BindingNavigatorPositionItem.AccessibleName = "Position";
            this.BindingNavigatorPositionItem.AutoSize = false;
            this.BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9f);
            this.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
            this.BindingNavigatorPositionItem.Size = new System.Drawing.Size(50, 23);
            this.BindingNavigatorPositionItem.Text = "0";
            this.BindingNavigatorPositionItem.ToolTipText = "Current position";
            // 
            // BindingNavigatorSeparator1
            // 
            this.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
            this.BindingNavigatorSeparator1.Size = new System.Drawing.Size(6, 25);
            // 
            // BindingNavigatorMoveNextItem
            // 
            this.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveNextItem.Image = (System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveNextItem.Image"));
            this.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            this.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(24, 22);
            this.BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            this.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveLastItem.Image = (System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveLastItem.Image"));
            this.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            this.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveLastItem.Size = new System.Drawing.Size(24, 22);
            this.BindingNavigatorMoveLastItem.Text = "Move last";
            // 
            // BindingNavigatorSeparator2
            // 
            this.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            this.BindingNavigatorSeparator2.Size = new System.Drawing.Size(6, 25);
            // 
            // VoucherSettingTBLBindingNavigatorSaveItem
            // 
            this.VoucherSettingTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.VoucherSettingTBLBindingNavigatorSaveItem.Image = (System.Drawing.Image)(resources.GetObject("VoucherSettingTBLBindingNavigatorSaveItem.Image"));
            this.VoucherSettingTBLBindingNavigatorSaveItem.Name = "VoucherSettingTBLBindingNavigatorSaveItem";
            this.VoucherSettingTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(24, 22);
            this.VoucherSettingTBLBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // LedgerHeadTblTableAdapter
            // 
            this.LedgerHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // VoucherBranchTextBox
            // 
            this.VoucherBranchTextBox.BackColor = System.Drawing.SystemColors.Control;
            this.VoucherBranchTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "VoucherBranch", true));
            this.VoucherBranchTextBox.Enabled = false;
            this.VoucherBranchTextBox.Location = new System.Drawing.Point(1055, 595);
            this.VoucherBranchTextBox.Name = "VoucherBranchTextBox";
            this.VoucherBranchTextBox.Size = new System.Drawing.Size(154, 20);
            this.VoucherBranchTextBox.TabIndex = 9;
            // 
            // SaveBtn
            // 
            this.SaveBtn.BackColor = System.Drawing.Color.Teal;
            this.SaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.SaveBtn.FlatAppearance.BorderSize = 0;
            this.SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.SaveBtn.ForeColor = System.Drawing.Color.White;
            this.SaveBtn.Location = new System.Drawing.Point(1185, 238);
            this.SaveBtn.Name = "SaveBtn";
            this.SaveBtn.Size = new System.Drawing.Size(171, 46);
            this.SaveBtn.TabIndex = 338;
            this.SaveBtn.Text = "Save";
            this.SaveBtn.UseVisualStyleBackColor = false;
            // 
            // Panel2
            // 
            this.Panel2.BackColor = System.Drawing.Color.Teal;
            this.Panel2.Controls.Add(this.Button63);
            this.Panel2.Dock = System.Windows.Forms.DockStyle.Top;
            this.Panel2.Location = new System.Drawing.Point(0, 0);
            this.Panel2.Name = "Panel2";
            this.Panel2.Size = new System.Drawing.Size(641, 34);
            this.Panel2.TabIndex = 339;
            // 
            // Button63
            // 
            this.Button63.BackColor = System.Drawing.Color.Teal;
            this.Button63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button63.Dock = System.Windows.Forms.DockStyle.Right;
            this.Button63.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.Button63.FlatAppearance.BorderSize = 0;
            this.Button63.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.Button63.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button63.Font = new System.Drawing.Font("Arial", 14.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button63.ForeColor = System.Drawing.Color.White;
            this.Button63.Location = new System.Drawing.Point(547, 0);
            this.Button63.Name = "Button63";
            this.Button63.Size = new System.Drawing.Size(94, 34);
            this.Button63.TabIndex = 41;
            this.Button63.Text = "X";
            this.Button63.UseVisualStyleBackColor = false;
            // 
            // SmsSettingsBtn
            // 
            this.SmsSettingsBtn.BackColor = System.Drawing.Color.Teal;
            this.SmsSettingsBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.SmsSettingsBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.SmsSettingsBtn.FlatAppearance.BorderSize = 0;
            this.SmsSettingsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            this.SmsSettingsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.SmsSettingsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.SmsSettingsBtn.Font = new System.Drawing.Font("Arial", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.SmsSettingsBtn.ForeColor = System.Drawing.Color.White;
            this.SmsSettingsBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.SmsSettingsBtn.Location = new System.Drawing.Point(22, 307);
            this.SmsSettingsBtn.Name = "SmsSettingsBtn";
            this.SmsSettingsBtn.Size = new System.Drawing.Size(137, 30);
            this.SmsSettingsBtn.TabIndex = 332;
            this.SmsSettingsBtn.Text = "SMS Settings";
            this.SmsSettingsBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.SmsSettingsBtn.UseVisualStyleBackColor = false;
            // 
            // DeleteBtn
            // 
            this.DeleteBtn.BackColor = System.Drawing.Color.Teal;
            this.DeleteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.DeleteBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.DeleteBtn.FlatAppearance.BorderSize = 0;
            this.DeleteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            this.DeleteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.DeleteBtn.Font = new System.Drawing.Font("Arial", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.DeleteBtn.ForeColor = System.Drawing.Color.White;
            this.DeleteBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.DeleteBtn.Location = new System.Drawing.Point(22, 276);
            this.DeleteBtn.Name = "DeleteBtn";
            this.DeleteBtn.Size = new System.Drawing.Size(137, 30);
            this.DeleteBtn.TabIndex = 330;
            this.DeleteBtn.Text = "Voucher Defaults";
            this.DeleteBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.DeleteBtn.UseVisualStyleBackColor = false;
            // 
            // EditBtn
            // 
            this.EditBtn.BackColor = System.Drawing.Color.Teal;
            this.EditBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.EditBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.EditBtn.FlatAppearance.BorderSize = 0;
            this.EditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            this.EditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.EditBtn.Font = new System.Drawing.Font("Arial", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.EditBtn.ForeColor = System.Drawing.Color.White;
            this.EditBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.EditBtn.Location = new System.Drawing.Point(22, 245);
            this.EditBtn.Name = "EditBtn";
            this.EditBtn.Size = new System.Drawing.Size(137, 30);
            this.EditBtn.TabIndex = 190;
            this.EditBtn.Text = "Print Options";
            this.EditBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.EditBtn.UseVisualStyleBackColor = false;
            // 
            // NewBtn
            // 
            this.NewBtn.BackColor = System.Drawing.Color.Teal;
            this.NewBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom;
            this.NewBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.NewBtn.FlatAppearance.BorderSize = 0;
            this.NewBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            this.NewBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.NewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.NewBtn.Font = new System.Drawing.Font("Arial", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.NewBtn.ForeColor = System.Drawing.Color.White;
            this.NewBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.NewBtn.Location = new System.Drawing.Point(22, 214);
            this.NewBtn.Name = "NewBtn";
            this.NewBtn.Size = new System.Drawing.Size(137, 30);
            this.NewBtn.TabIndex = 189;
            this.NewBtn.Text = "Voucher Options";
            this.NewBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.NewBtn.UseVisualStyleBackColor = false;
            // 
            // DefaultBtn
            // 
            this.DefaultBtn.BackColor = System.Drawing.Color.Teal;
            this.DefaultBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.DefaultBtn.FlatAppearance.BorderSize = 0;
            this.DefaultBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.DefaultBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.DefaultBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.DefaultBtn.ForeColor = System.Drawing.Color.White;
            this.DefaultBtn.Location = new System.Drawing.Point(1252, 317);
            this.DefaultBtn.Name = "DefaultBtn";
            this.DefaultBtn.Size = new System.Drawing.Size(82, 46);
            this.DefaultBtn.TabIndex = 339;
            this.DefaultBtn.Text = "Default";
            this.DefaultBtn.UseVisualStyleBackColor = false;
            // 
            // RectangleShape2
            // 
            this.RectangleShape2.BackColor = System.Drawing.Color.Transparent;
            this.RectangleShape2.BorderColor = System.Drawing.Color.Teal;
            this.RectangleShape2.BorderWidth = 6;
            this.RectangleShape2.Location = new System.Drawing.Point(1093, 89);
            this.RectangleShape2.Name = "RectangleShape2";
            this.RectangleShape2.Size = new System.Drawing.Size(110, 47);
            // 
            // ShapeContainer1
            // 
            this.ShapeContainer1.Location = new System.Drawing.Point(0, 0);
            this.ShapeContainer1.Margin = new System.Windows.Forms.Padding(0);
            this.ShapeContainer1.Name = "ShapeContainer1";
            this.ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] {
            this.RectangleShape2});
            this.ShapeContainer1.Size = new System.Drawing.Size(641, 576);
            this.ShapeContainer1.TabIndex = 341;
            this.ShapeContainer1.TabStop = false;
            // 
            // StockLocationHeadTableAdapter
            // 
            this.StockLocationHeadTableAdapter.ClearBeforeFill = true;
            // 
            // TaxCategoryHeadTableAdapter
            // 
            this.TaxCategoryHeadTableAdapter.ClearBeforeFill = true;
            // 
            // SMSTemplateTBLTableAdapter
            // 
            this.SMSTemplateTBLTableAdapter.ClearBeforeFill = true;
            // 
            // SMSTemplateTextBox
            // 
            this.SMSTemplateTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.SMSTemplateTBLBindingSource, "SMSTemplate", true));
            this.SMSTemplateTextBox.Location = new System.Drawing.Point(1067, 426);
            this.SMSTemplateTextBox.Multiline = true;
            this.SMSTemplateTextBox.Name = "SMSTemplateTextBox";
            this.SMSTemplateTextBox.Size = new System.Drawing.Size(181, 73);
            this.SMSTemplateTextBox.TabIndex = 1;
            // 
            // CompulsoryEmployeeSelectComboBox
            // 
            this.CompulsoryEmployeeSelectComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "CompulsoryEmployeeSelect", true));
            this.CompulsoryEmployeeSelectComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.CompulsoryEmployeeSelectComboBox.FormattingEnabled = true;
            this.CompulsoryEmployeeSelectComboBox.Items.AddRange(new object[] {
            "No",
            "Yes"});
            this.CompulsoryEmployeeSelectComboBox.Location = new System.Drawing.Point(211, 424);
            this.CompulsoryEmployeeSelectComboBox.Name = "CompulsoryEmployeeSelectComboBox";
            this.CompulsoryEmployeeSelectComboBox.Size = new System.Drawing.Size(221, 21);
            this.CompulsoryEmployeeSelectComboBox.TabIndex = 352;
            // 
            // Button6
            // 
            this.Button6.BackColor = System.Drawing.Color.Teal;
            this.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button6.FlatAppearance.BorderSize = 0;
            this.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button6.ForeColor = System.Drawing.Color.White;
            this.Button6.Location = new System.Drawing.Point(27, 424);
            this.Button6.Name = "Button6";
            this.Button6.Size = new System.Drawing.Size(184, 21);
            this.Button6.TabIndex = 353;
            this.Button6.Text = "Cumpulsory Employee Selection";
            this.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button6.UseVisualStyleBackColor = false;
            // 
            // VoucherOptionsFrm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(641, 576);
            this.Controls.Add(this.Panel2);
            this.Controls.Add(this.SMSSendingModeComboBox);
            this.Controls.Add(this.Button78);
            this.Controls.Add(this.NewBtn);
            this.Controls.Add(this.SmsSettingsBtn);
            this.Controls.Add(this.DeleteBtn);
            this.Controls.Add(this.EditBtn);
            this.Controls.Add(smsTemplateLabel);
            this.Controls.Add(this.SMSTemplateTextBox);
            this.Controls.Add(this.DefaultBtn);
            this.Controls.Add(this.SaveBtn);
            this.Controls.Add(voucherBranchLabel);
            this.Controls.Add(this.VoucherBranchTextBox);
            this.Controls.Add(voucherNameLabel);
            this.Controls.Add(voucherTypeLabel);
            this.Controls.Add(this.VoucherNameTextBox);
            this.Controls.Add(vcSetIDLabel);
            this.Controls.Add(this.VoucherTypeTextBox);
            this.Controls.Add(this.VcSetIDTextBox);
            this.Controls.Add(this.TabControl1);
            this.Controls.Add(this.VoucherSettingTBLBindingNavigator);
            this.Controls.Add(this.ShapeContainer1);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            this.Icon = (System.Drawing.Icon)(resources.GetObject("$this.Icon"));
            this.Name = "VoucherOptionsFrm";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "VoucherSettingsFrm";
            this.TabControl1.ResumeLayout(false);
            this.TabPage2.ResumeLayout(false);
            this.TabPage2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.VoucherSettingTBLBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).EndInit();
            this.TabPage3.ResumeLayout(false);
            this.TabPage3.PerformLayout();
            this.TabPage4.ResumeLayout(false);
            this.TabPage4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.TaxCategoryHeadBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.StockLocationHeadBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.LedgerHeadTblBindingSource)).EndInit();
            this.TabPage6.ResumeLayout(false);
            this.TabPage6.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.SMSTemplateTBLBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.VoucherSettingTBLBindingNavigator)).EndInit();
            this.VoucherSettingTBLBindingNavigator.ResumeLayout(false);
            this.VoucherSettingTBLBindingNavigator.PerformLayout();
            this.Panel2.ResumeLayout(false);
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
