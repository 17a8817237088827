namespace DordaFen
{
    public partial class FtpConnectFrm
    {
        private System.ComponentModel.IContainer components;
        private System.Windows.Forms.ToolStripButton _FTP_TblBindingNavigatorSaveItem;
        private System.Windows.Forms.Button _Save_Btn;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(FtpConnectFrm));
            this.DordaFenDBDataSet = new DordaFenDBDataSet();
            this.FTP_TblBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.FTP_TblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.FTP_TblTableAdapter();
            this.TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            this.FTP_TblBindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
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
            this.FTP_TblBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            this.FTPHostTextBox = new System.Windows.Forms.TextBox();
            this.FTPPortTextBox = new System.Windows.Forms.TextBox();
            this.FTPUsernameTextBox = new System.Windows.Forms.TextBox();
            this.FTPPasswordTextBox = new System.Windows.Forms.TextBox();
            this.BaseFolderTextBox = new System.Windows.Forms.TextBox();
            this.Save_Btn = new System.Windows.Forms.Button();
            System.Windows.Forms.Label FTPHostLabel = new System.Windows.Forms.Label();
            System.Windows.Forms.Label FTPPortLabel = new System.Windows.Forms.Label();
            System.Windows.Forms.Label FTPUsernameLabel = new System.Windows.Forms.Label();
            System.Windows.Forms.Label FTPPasswordLabel = new System.Windows.Forms.Label();
            System.Windows.Forms.Label BaseFolderLabel = new System.Windows.Forms.Label();
            System.Windows.Forms.Label Label1 = new System.Windows.Forms.Label();
            System.Windows.Forms.Label Label2 = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.FTP_TblBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.FTP_TblBindingNavigator)).BeginInit();
            this.FTP_TblBindingNavigator.SuspendLayout();
            this.SuspendLayout();
            // 
            // FTPHostLabel
            // 
            FTPHostLabel.AutoSize = true;
            FTPHostLabel.Location = new System.Drawing.Point(21, 44);
            FTPHostLabel.Name = "FTPHostLabel";
            FTPHostLabel.Size = new System.Drawing.Size(61, 13);
            FTPHostLabel.TabIndex = 1;
            FTPHostLabel.Text = "FTP Server";
            // 
            // FTPPortLabel
            // 
            FTPPortLabel.AutoSize = true;
            FTPPortLabel.Location = new System.Drawing.Point(437, 453);
            FTPPortLabel.Name = "FTPPortLabel";
            FTPPortLabel.Size = new System.Drawing.Size(49, 13);
            FTPPortLabel.TabIndex = 3;
            FTPPortLabel.Text = "FTPPort:";
            // 
            // FTPUsernameLabel
            // 
            FTPUsernameLabel.AutoSize = true;
            FTPUsernameLabel.Location = new System.Drawing.Point(9, 70);
            FTPUsernameLabel.Name = "FTPUsernameLabel";
            FTPUsernameLabel.Size = new System.Drawing.Size(78, 13);
            FTPUsernameLabel.TabIndex = 5;
            FTPUsernameLabel.Text = "FTPUsername:";
            // 
            // FTPPasswordLabel
            // 
            FTPPasswordLabel.AutoSize = true;
            FTPPasswordLabel.Location = new System.Drawing.Point(11, 96);
            FTPPasswordLabel.Name = "FTPPasswordLabel";
            FTPPasswordLabel.Size = new System.Drawing.Size(76, 13);
            FTPPasswordLabel.TabIndex = 7;
            FTPPasswordLabel.Text = "FTPPassword:";
            // 
            // BaseFolderLabel
            // 
            BaseFolderLabel.AutoSize = true;
            BaseFolderLabel.Location = new System.Drawing.Point(21, 148);
            BaseFolderLabel.Name = "BaseFolderLabel";
            BaseFolderLabel.Size = new System.Drawing.Size(66, 13);
            BaseFolderLabel.TabIndex = 9;
            BaseFolderLabel.Text = "Base Folder:";
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark;
            Label1.Location = new System.Drawing.Point(90, 25);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(109, 13);
            Label1.TabIndex = 19;
            Label1.Text = "ftp://ftp.domain.com/";
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.ForeColor = System.Drawing.SystemColors.ControlDarkDark;
            Label2.Location = new System.Drawing.Point(90, 129);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(386, 13);
            Label2.TabIndex = 20;
            Label2.Text = "https://domain.com/Data/    -  Create a folder public_html, generate that flder ftp";
            // 
            // DordaFenDBDataSet
            // 
            this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            this.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // FTP_TblBindingSource
            // 
            this.FTP_TblBindingSource.DataMember = "FTP_Tbl";
            this.FTP_TblBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // FTP_TblTableAdapter
            // 
            this.FTP_TblTableAdapter.ClearBeforeFill = true;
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
            this.TableAdapterManager.FTP_TblTableAdapter = this.FTP_TblTableAdapter;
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
            this.TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            this.TableAdapterManager.YearEndBalanceTBLTableAdapter = null;
            this.TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // FTP_TblBindingNavigator
            // 
            this.FTP_TblBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
            this.FTP_TblBindingNavigator.BindingSource = this.FTP_TblBindingSource;
            this.FTP_TblBindingNavigator.CountItem = this.BindingNavigatorCountItem;
            this.FTP_TblBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
            this.FTP_TblBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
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
            this.FTP_TblBindingNavigatorSaveItem});
            this.FTP_TblBindingNavigator.Location = new System.Drawing.Point(0, 0);
            this.FTP_TblBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
            this.FTP_TblBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
            this.FTP_TblBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
            this.FTP_TblBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
            this.FTP_TblBindingNavigator.Name = "FTP_TblBindingNavigator";
            this.FTP_TblBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
            this.FTP_TblBindingNavigator.Size = new System.Drawing.Size(457, 25);
            this.FTP_TblBindingNavigator.TabIndex = 0;
            this.FTP_TblBindingNavigator.Text = "BindingNavigator1";
            this.FTP_TblBindingNavigator.Visible = false;
            // 
            // BindingNavigatorAddNewItem
            // 
            this.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorAddNewItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorAddNewItem.Image")));
            this.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            this.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorAddNewItem.Size = new System.Drawing.Size(23, 22);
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
            this.BindingNavigatorDeleteItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorDeleteItem.Image")));
            this.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            this.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // BindingNavigatorMoveFirstItem
            // 
            this.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveFirstItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveFirstItem.Image")));
            this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            this.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMovePreviousItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMovePreviousItem.Image")));
            this.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            this.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMovePreviousItem.Size = new System.Drawing.Size(23, 22);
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
            this.BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9F);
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
            this.BindingNavigatorMoveNextItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveNextItem.Image")));
            this.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            this.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            this.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveLastItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveLastItem.Image")));
            this.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            this.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveLastItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveLastItem.Text = "Move last";
            // 
            // BindingNavigatorSeparator2
            // 
            this.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            this.BindingNavigatorSeparator2.Size = new System.Drawing.Size(6, 25);
            // 
            // FTP_TblBindingNavigatorSaveItem
            // 
            this.FTP_TblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.FTP_TblBindingNavigatorSaveItem.Image = ((System.Drawing.Image)(resources.GetObject("FTP_TblBindingNavigatorSaveItem.Image")));
            this.FTP_TblBindingNavigatorSaveItem.Name = "FTP_TblBindingNavigatorSaveItem";
            this.FTP_TblBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            this.FTP_TblBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // FTPHostTextBox
            // 
            this.FTPHostTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.FTP_TblBindingSource, "FTPHost", true));
            this.FTPHostTextBox.Location = new System.Drawing.Point(93, 41);
            this.FTPHostTextBox.Name = "FTPHostTextBox";
            this.FTPHostTextBox.Size = new System.Drawing.Size(375, 20);
            this.FTPHostTextBox.TabIndex = 2;
            // 
            // FTPPortTextBox
            // 
            this.FTPPortTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.FTP_TblBindingSource, "FTPPort", true));
            this.FTPPortTextBox.Location = new System.Drawing.Point(492, 450);
            this.FTPPortTextBox.Name = "FTPPortTextBox";
            this.FTPPortTextBox.Size = new System.Drawing.Size(208, 20);
            this.FTPPortTextBox.TabIndex = 4;
            // 
            // FTPUsernameTextBox
            // 
            this.FTPUsernameTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.FTP_TblBindingSource, "FTPUsername", true));
            this.FTPUsernameTextBox.Location = new System.Drawing.Point(93, 67);
            this.FTPUsernameTextBox.Name = "FTPUsernameTextBox";
            this.FTPUsernameTextBox.Size = new System.Drawing.Size(375, 20);
            this.FTPUsernameTextBox.TabIndex = 6;
            // 
            // FTPPasswordTextBox
            // 
            this.FTPPasswordTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.FTP_TblBindingSource, "FTPPassword", true));
            this.FTPPasswordTextBox.Location = new System.Drawing.Point(93, 93);
            this.FTPPasswordTextBox.Name = "FTPPasswordTextBox";
            this.FTPPasswordTextBox.PasswordChar = '*';
            this.FTPPasswordTextBox.Size = new System.Drawing.Size(375, 20);
            this.FTPPasswordTextBox.TabIndex = 8;
            // 
            // BaseFolderTextBox
            // 
            this.BaseFolderTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.FTP_TblBindingSource, "BaseFolder", true));
            this.BaseFolderTextBox.Location = new System.Drawing.Point(93, 145);
            this.BaseFolderTextBox.Name = "BaseFolderTextBox";
            this.BaseFolderTextBox.Size = new System.Drawing.Size(375, 20);
            this.BaseFolderTextBox.TabIndex = 10;
            // 
            // Save_Btn
            // 
            this.Save_Btn.Location = new System.Drawing.Point(346, 182);
            this.Save_Btn.Name = "Save_Btn";
            this.Save_Btn.Size = new System.Drawing.Size(122, 30);
            this.Save_Btn.TabIndex = 11;
            this.Save_Btn.Text = "Save";
            this.Save_Btn.UseVisualStyleBackColor = true;
            // 
            // FtpConnectFrm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6, 13);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(497, 241);
            this.Controls.Add(Label2);
            this.Controls.Add(Label1);
            this.Controls.Add(this.Save_Btn);
            this.Controls.Add(BaseFolderLabel);
            this.Controls.Add(this.BaseFolderTextBox);
            this.Controls.Add(FTPPasswordLabel);
            this.Controls.Add(this.FTPPasswordTextBox);
            this.Controls.Add(FTPUsernameLabel);
            this.Controls.Add(this.FTPUsernameTextBox);
            this.Controls.Add(FTPPortLabel);
            this.Controls.Add(this.FTPPortTextBox);
            this.Controls.Add(FTPHostLabel);
            this.Controls.Add(this.FTPHostTextBox);
            this.Controls.Add(this.FTP_TblBindingNavigator);
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "FtpConnectFrm";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "FTP Connect";
            ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.FTP_TblBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.FTP_TblBindingNavigator)).EndInit();
            this.FTP_TblBindingNavigator.ResumeLayout(false);
            this.FTP_TblBindingNavigator.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
        internal virtual DordaFenDBDataSet DordaFenDBDataSet { get; set; }
        internal virtual System.Windows.Forms.BindingSource FTP_TblBindingSource { get; set; }
        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.FTP_TblTableAdapter FTP_TblTableAdapter { get; set; }
        internal virtual DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager { get; set; }
        internal virtual System.Windows.Forms.BindingNavigator FTP_TblBindingNavigator { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorAddNewItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripLabel BindingNavigatorCountItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorDeleteItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveFirstItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMovePreviousItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator { get; set; }
        internal virtual System.Windows.Forms.ToolStripTextBox BindingNavigatorPositionItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator1 { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveNextItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripButton BindingNavigatorMoveLastItem { get; set; }
        internal virtual System.Windows.Forms.ToolStripSeparator BindingNavigatorSeparator2 { get; set; }

        internal virtual System.Windows.Forms.ToolStripButton FTP_TblBindingNavigatorSaveItem
        {
            get
            {
                return _FTP_TblBindingNavigatorSaveItem;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                System.EventHandler obj = FTP_TblBindingNavigatorSaveItem_Click;
                if (_FTP_TblBindingNavigatorSaveItem != null)
                {
                    _FTP_TblBindingNavigatorSaveItem.Click -= obj;
                }

                _FTP_TblBindingNavigatorSaveItem = value;
                if (_FTP_TblBindingNavigatorSaveItem != null)
                {
                    _FTP_TblBindingNavigatorSaveItem.Click += obj;
                }
            }
        }

        internal virtual System.Windows.Forms.TextBox FTPHostTextBox { get; set; }
        internal virtual System.Windows.Forms.TextBox FTPPortTextBox { get; set; }
        internal virtual System.Windows.Forms.TextBox FTPUsernameTextBox { get; set; }
        internal virtual System.Windows.Forms.TextBox FTPPasswordTextBox { get; set; }
        internal virtual System.Windows.Forms.TextBox BaseFolderTextBox { get; set; }

        internal virtual System.Windows.Forms.Button Save_Btn
        {
            get
            {
                return _Save_Btn;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                System.EventHandler obj = Save_Btn_Click;
                if (_Save_Btn != null)
                {
                    _Save_Btn.Click -= obj;
                }

                _Save_Btn = value;
                if (_Save_Btn != null)
                {
                    _Save_Btn.Click += obj;
                }
            }
        }
        #endregion
    }
}
