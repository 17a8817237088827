using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Security.Permissions;
using System.Windows.Forms;

namespace DordaFen
{
	public partial class UserAccount2 : Form
	{
		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.Windows.Forms.Label PrmIDLabel;
			System.Windows.Forms.Label PerUserNameLabel;
			System.Windows.Forms.Label PViewLabel;
			System.Windows.Forms.Label PNewLabel;
			System.Windows.Forms.Label PEditLabel;
			System.Windows.Forms.Label PDeleteLabel;
			System.Windows.Forms.Label PViewPreviousLabel;
			System.Windows.Forms.Label PPrintLabel;
			System.Windows.Forms.Label POptionsLabel;
			System.Windows.Forms.Label PImportLabel;
			System.Windows.Forms.Label PAttachLabel;
			System.Windows.Forms.Label PExtraAccLabel;
			System.Windows.Forms.Label PShowProfitLabel;
			System.Windows.Forms.Label PBillWiseSettleLabel;
			System.Windows.Forms.Label PDateEditLabel;
			System.Windows.Forms.Label PItemDiscPerLabel;
			System.Windows.Forms.Label PItemDiscAmtLabel;
			System.Windows.Forms.Label PBillDiscAmtLabel;
			System.Windows.Forms.Label PBillDiscPerLabel;
			System.Windows.Forms.Label PVoucherLabel;
			System.Windows.Forms.Label UserNameLabel;
			System.Windows.Forms.Label PerTypeLabel;
			System.ComponentModel.ComponentResourceManager componentResourceManager = new System.ComponentModel.ComponentResourceManager(typeof(DordaFen.UserAccount2));
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle4 = new System.Windows.Forms.DataGridViewCellStyle();
			System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle5 = new System.Windows.Forms.DataGridViewCellStyle();
			this.DordaFenDBDataSet = new DordaFen.DordaFenDBDataSet();
			this.UserAcc2BindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.UserAcc2TableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter();
			this.TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
			this.UsrPrmissTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter();
			this.UserAcc2BindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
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
			this.UserAcc2BindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
			this.UserAcc2DataGridView = new System.Windows.Forms.DataGridView();
			this.DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.Password = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.UserRoll = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.UsrBranch = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.AllowedPC = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.BranchAccess = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.UsrPin = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.UsrPrmissBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.UsrPrmissDataGridView = new System.Windows.Forms.DataGridView();
			this.DataGridViewTextBoxColumn21 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn6 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn7 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn8 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn9 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn10 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn11 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn12 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn13 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn14 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn15 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn16 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn17 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn18 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn19 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewTextBoxColumn20 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.TabControl1 = new System.Windows.Forms.TabControl();
			this.TabPage1 = new System.Windows.Forms.TabPage();
			this.SavBtn = new System.Windows.Forms.Button();
			this.TabPage2 = new System.Windows.Forms.TabPage();
			this.pintxt = new System.Windows.Forms.TextBox();
			this.Button10 = new System.Windows.Forms.Button();
			this.BranchAccCmb = new System.Windows.Forms.ComboBox();
			this.Button1 = new System.Windows.Forms.Button();
			this.PcnameTXT = new System.Windows.Forms.TextBox();
			this.SvBtn = new System.Windows.Forms.Button();
			this.Button25 = new System.Windows.Forms.Button();
			this.Button24 = new System.Windows.Forms.Button();
			this.Button23 = new System.Windows.Forms.Button();
			this.Button20 = new System.Windows.Forms.Button();
			this.BranchTxt = new System.Windows.Forms.ComboBox();
			this.BranchHeadTblBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.RollTxt = new System.Windows.Forms.ComboBox();
			this.PassTxt = new System.Windows.Forms.TextBox();
			this.UnameTxt = new System.Windows.Forms.TextBox();
			this.ComboBox2 = new System.Windows.Forms.ComboBox();
			this.TabPage3 = new System.Windows.Forms.TabPage();
			this.JournalSaveBtn = new System.Windows.Forms.Button();
			this.DataGridView1 = new System.Windows.Forms.DataGridView();
			this.DataGridViewTextBoxColumn1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewCheckBoxColumn1 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewCheckBoxColumn2 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewCheckBoxColumn3 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewCheckBoxColumn4 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewCheckBoxColumn5 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewCheckBoxColumn6 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewCheckBoxColumn7 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewCheckBoxColumn9 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewCheckBoxColumn12 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewCheckBoxColumn13 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.UsrPrmissBindingSource1 = new System.Windows.Forms.BindingSource(this.components);
			this.TabPage4 = new System.Windows.Forms.TabPage();
			this.DashSaveBtn = new System.Windows.Forms.Button();
			this.DataGridView2 = new System.Windows.Forms.DataGridView();
			this.DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewCheckBoxColumn8 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.UsrPrmissBindingSource2 = new System.Windows.Forms.BindingSource(this.components);
			this.TabPage5 = new System.Windows.Forms.TabPage();
			this.Button11 = new System.Windows.Forms.Button();
			this.UsrPinTextBox = new System.Windows.Forms.TextBox();
			this.BranchAccessComboBox1 = new System.Windows.Forms.ComboBox();
			this.Button8 = new System.Windows.Forms.Button();
			this.AllowedPCTextBox = new System.Windows.Forms.TextBox();
			this.ComboBox3 = new System.Windows.Forms.ComboBox();
			this.EditBtn = new System.Windows.Forms.Button();
			this.Button2 = new System.Windows.Forms.Button();
			this.Button3 = new System.Windows.Forms.Button();
			this.Button6 = new System.Windows.Forms.Button();
			this.Button7 = new System.Windows.Forms.Button();
			this.UsrBranchComboBox = new System.Windows.Forms.ComboBox();
			this.UserRollComboBox = new System.Windows.Forms.ComboBox();
			this.PasswordTextBox = new System.Windows.Forms.TextBox();
			this.UserNameTextBox1 = new System.Windows.Forms.TextBox();
			this.TabPage6 = new System.Windows.Forms.TabPage();
			this.DataGridView3 = new System.Windows.Forms.DataGridView();
			this.DataGridViewTextBoxColumn22 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewCheckBoxColumn10 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewCheckBoxColumn11 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewCheckBoxColumn14 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.DataGridViewCheckBoxColumn15 = new System.Windows.Forms.DataGridViewCheckBoxColumn();
			this.UsrPrmissBindingSource3 = new System.Windows.Forms.BindingSource(this.components);
			this.Button9 = new System.Windows.Forms.Button();
			this.UserAcc2BindingSource1 = new System.Windows.Forms.BindingSource(this.components);
			this.Panel2 = new System.Windows.Forms.Panel();
			this.Button5 = new System.Windows.Forms.Button();
			this.TittleHead = new System.Windows.Forms.Label();
			this.Button4 = new System.Windows.Forms.Button();
			this.RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
			this.ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
			this.BranchHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
			this.GroupBox5 = new System.Windows.Forms.GroupBox();
			this.PerTypeTextBox = new System.Windows.Forms.TextBox();
			this.PrmIDTextBox = new System.Windows.Forms.TextBox();
			this.PerUserNameTextBox = new System.Windows.Forms.TextBox();
			this.PViewTextBox = new System.Windows.Forms.TextBox();
			this.PNewTextBox = new System.Windows.Forms.TextBox();
			this.PEditTextBox = new System.Windows.Forms.TextBox();
			this.PDeleteTextBox = new System.Windows.Forms.TextBox();
			this.PViewPreviousTextBox = new System.Windows.Forms.TextBox();
			this.PPrintTextBox = new System.Windows.Forms.TextBox();
			this.POptionsTextBox = new System.Windows.Forms.TextBox();
			this.PImportTextBox = new System.Windows.Forms.TextBox();
			this.PAttachTextBox = new System.Windows.Forms.TextBox();
			this.PExtraAccTextBox = new System.Windows.Forms.TextBox();
			this.PShowProfitTextBox = new System.Windows.Forms.TextBox();
			this.PBillWiseSettleTextBox = new System.Windows.Forms.TextBox();
			this.PDateEditTextBox = new System.Windows.Forms.TextBox();
			this.PItemDiscPerTextBox = new System.Windows.Forms.TextBox();
			this.PItemDiscAmtTextBox = new System.Windows.Forms.TextBox();
			this.PBillDiscAmtTextBox = new System.Windows.Forms.TextBox();
			this.PBillDiscPerTextBox = new System.Windows.Forms.TextBox();
			this.PVoucherTextBox = new System.Windows.Forms.TextBox();
			this.UserNameTextBox = new System.Windows.Forms.TextBox();
			this.NewUsr = new System.Windows.Forms.Button();
			this.PermiBtn = new System.Windows.Forms.Button();
			this.ComboBox1 = new System.Windows.Forms.ComboBox();
			this.ListBox1 = new System.Windows.Forms.ListBox();
			this.VoucherNamesTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.VoucherNamesTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.VoucherNamesTBLTableAdapter();
			this.VoucherNamesTBLDataGridView = new System.Windows.Forms.DataGridView();
			this.DataGridViewTextBoxColumn24 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn25 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			PrmIDLabel = new System.Windows.Forms.Label();
			PerUserNameLabel = new System.Windows.Forms.Label();
			PViewLabel = new System.Windows.Forms.Label();
			PNewLabel = new System.Windows.Forms.Label();
			PEditLabel = new System.Windows.Forms.Label();
			PDeleteLabel = new System.Windows.Forms.Label();
			PViewPreviousLabel = new System.Windows.Forms.Label();
			PPrintLabel = new System.Windows.Forms.Label();
			POptionsLabel = new System.Windows.Forms.Label();
			PImportLabel = new System.Windows.Forms.Label();
			PAttachLabel = new System.Windows.Forms.Label();
			PExtraAccLabel = new System.Windows.Forms.Label();
			PShowProfitLabel = new System.Windows.Forms.Label();
			PBillWiseSettleLabel = new System.Windows.Forms.Label();
			PDateEditLabel = new System.Windows.Forms.Label();
			PItemDiscPerLabel = new System.Windows.Forms.Label();
			PItemDiscAmtLabel = new System.Windows.Forms.Label();
			PBillDiscAmtLabel = new System.Windows.Forms.Label();
			PBillDiscPerLabel = new System.Windows.Forms.Label();
			PVoucherLabel = new System.Windows.Forms.Label();
			UserNameLabel = new System.Windows.Forms.Label();
			PerTypeLabel = new System.Windows.Forms.Label();
			this.DordaFenDBDataSet.BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.UserAcc2BindingSource)).BeginInit();
			this.UserAcc2BindingNavigator.BeginInit();
			this.UserAcc2BindingNavigator.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.UserAcc2DataGridView)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.UsrPrmissBindingSource)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.UsrPrmissDataGridView)).BeginInit();
			this.TabControl1.SuspendLayout();
			this.TabPage1.SuspendLayout();
			this.TabPage2.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.BranchHeadTblBindingSource)).BeginInit();
			this.TabPage3.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.DataGridView1)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.UsrPrmissBindingSource1)).BeginInit();
			this.TabPage4.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.DataGridView2)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.UsrPrmissBindingSource2)).BeginInit();
			this.TabPage5.SuspendLayout();
			this.TabPage6.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.DataGridView3)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.UsrPrmissBindingSource3)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.UserAcc2BindingSource1)).BeginInit();
			this.Panel2.SuspendLayout();
			this.GroupBox5.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.VoucherNamesTBLBindingSource)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.VoucherNamesTBLDataGridView)).BeginInit();
			this.SuspendLayout();
			// 
			// PrmIDLabel
			// 
			PrmIDLabel.AutoSize = true;
			PrmIDLabel.Location = new System.Drawing.Point(21, 17);
			PrmIDLabel.Name = "PrmIDLabel";
			PrmIDLabel.Size = new System.Drawing.Size(42, 13);
			PrmIDLabel.TabIndex = 354;
			PrmIDLabel.Text = "Prm ID:";
			// 
			// PerUserNameLabel
			// 
			PerUserNameLabel.AutoSize = true;
			PerUserNameLabel.Location = new System.Drawing.Point(21, 43);
			PerUserNameLabel.Name = "PerUserNameLabel";
			PerUserNameLabel.Size = new System.Drawing.Size(82, 13);
			PerUserNameLabel.TabIndex = 356;
			PerUserNameLabel.Text = "Per User Name:";
			// 
			// PViewLabel
			// 
			PViewLabel.AutoSize = true;
			PViewLabel.Location = new System.Drawing.Point(21, 69);
			PViewLabel.Name = "PViewLabel";
			PViewLabel.Size = new System.Drawing.Size(40, 13);
			PViewLabel.TabIndex = 358;
			PViewLabel.Text = "PView:";
			// 
			// PNewLabel
			// 
			PNewLabel.AutoSize = true;
			PNewLabel.Location = new System.Drawing.Point(21, 95);
			PNewLabel.Name = "PNewLabel";
			PNewLabel.Size = new System.Drawing.Size(39, 13);
			PNewLabel.TabIndex = 360;
			PNewLabel.Text = "PNew:";
			// 
			// PEditLabel
			// 
			PEditLabel.AutoSize = true;
			PEditLabel.Location = new System.Drawing.Point(21, 121);
			PEditLabel.Name = "PEditLabel";
			PEditLabel.Size = new System.Drawing.Size(35, 13);
			PEditLabel.TabIndex = 362;
			PEditLabel.Text = "PEdit:";
			// 
			// PDeleteLabel
			// 
			PDeleteLabel.AutoSize = true;
			PDeleteLabel.Location = new System.Drawing.Point(21, 147);
			PDeleteLabel.Name = "PDeleteLabel";
			PDeleteLabel.Size = new System.Drawing.Size(48, 13);
			PDeleteLabel.TabIndex = 364;
			PDeleteLabel.Text = "PDelete:";
			// 
			// PViewPreviousLabel
			// 
			PViewPreviousLabel.AutoSize = true;
			PViewPreviousLabel.Location = new System.Drawing.Point(21, 173);
			PViewPreviousLabel.Name = "PViewPreviousLabel";
			PViewPreviousLabel.Size = new System.Drawing.Size(84, 13);
			PViewPreviousLabel.TabIndex = 366;
			PViewPreviousLabel.Text = "PView Previous:";
			// 
			// PPrintLabel
			// 
			PPrintLabel.AutoSize = true;
			PPrintLabel.Location = new System.Drawing.Point(21, 199);
			PPrintLabel.Name = "PPrintLabel";
			PPrintLabel.Size = new System.Drawing.Size(38, 13);
			PPrintLabel.TabIndex = 368;
			PPrintLabel.Text = "PPrint:";
			// 
			// POptionsLabel
			// 
			POptionsLabel.AutoSize = true;
			POptionsLabel.Location = new System.Drawing.Point(21, 225);
			POptionsLabel.Name = "POptionsLabel";
			POptionsLabel.Size = new System.Drawing.Size(53, 13);
			POptionsLabel.TabIndex = 370;
			POptionsLabel.Text = "POptions:";
			// 
			// PImportLabel
			// 
			PImportLabel.AutoSize = true;
			PImportLabel.Location = new System.Drawing.Point(21, 251);
			PImportLabel.Name = "PImportLabel";
			PImportLabel.Size = new System.Drawing.Size(46, 13);
			PImportLabel.TabIndex = 372;
			PImportLabel.Text = "PImport:";
			// 
			// PAttachLabel
			// 
			PAttachLabel.AutoSize = true;
			PAttachLabel.Location = new System.Drawing.Point(21, 277);
			PAttachLabel.Name = "PAttachLabel";
			PAttachLabel.Size = new System.Drawing.Size(48, 13);
			PAttachLabel.TabIndex = 374;
			PAttachLabel.Text = "PAttach:";
			// 
			// PExtraAccLabel
			// 
			PExtraAccLabel.AutoSize = true;
			PExtraAccLabel.Location = new System.Drawing.Point(21, 303);
			PExtraAccLabel.Name = "PExtraAccLabel";
			PExtraAccLabel.Size = new System.Drawing.Size(63, 13);
			PExtraAccLabel.TabIndex = 376;
			PExtraAccLabel.Text = "PExtra Acc:";
			// 
			// PShowProfitLabel
			// 
			PShowProfitLabel.AutoSize = true;
			PShowProfitLabel.Location = new System.Drawing.Point(21, 329);
			PShowProfitLabel.Name = "PShowProfitLabel";
			PShowProfitLabel.Size = new System.Drawing.Size(71, 13);
			PShowProfitLabel.TabIndex = 378;
			PShowProfitLabel.Text = "PShow Profit:";
			// 
			// PBillWiseSettleLabel
			// 
			PBillWiseSettleLabel.AutoSize = true;
			PBillWiseSettleLabel.Location = new System.Drawing.Point(21, 355);
			PBillWiseSettleLabel.Name = "PBillWiseSettleLabel";
			PBillWiseSettleLabel.Size = new System.Drawing.Size(87, 13);
			PBillWiseSettleLabel.TabIndex = 380;
			PBillWiseSettleLabel.Text = "PBill Wise Settle:";
			// 
			// PDateEditLabel
			// 
			PDateEditLabel.AutoSize = true;
			PDateEditLabel.Location = new System.Drawing.Point(21, 381);
			PDateEditLabel.Name = "PDateEditLabel";
			PDateEditLabel.Size = new System.Drawing.Size(61, 13);
			PDateEditLabel.TabIndex = 382;
			PDateEditLabel.Text = "PDate Edit:";
			// 
			// PItemDiscPerLabel
			// 
			PItemDiscPerLabel.AutoSize = true;
			PItemDiscPerLabel.Location = new System.Drawing.Point(21, 407);
			PItemDiscPerLabel.Name = "PItemDiscPerLabel";
			PItemDiscPerLabel.Size = new System.Drawing.Size(80, 13);
			PItemDiscPerLabel.TabIndex = 384;
			PItemDiscPerLabel.Text = "PItem Disc Per:";
			// 
			// PItemDiscAmtLabel
			// 
			PItemDiscAmtLabel.AutoSize = true;
			PItemDiscAmtLabel.Location = new System.Drawing.Point(21, 433);
			PItemDiscAmtLabel.Name = "PItemDiscAmtLabel";
			PItemDiscAmtLabel.Size = new System.Drawing.Size(82, 13);
			PItemDiscAmtLabel.TabIndex = 386;
			PItemDiscAmtLabel.Text = "PItem Disc Amt:";
			// 
			// PBillDiscAmtLabel
			// 
			PBillDiscAmtLabel.AutoSize = true;
			PBillDiscAmtLabel.Location = new System.Drawing.Point(21, 459);
			PBillDiscAmtLabel.Name = "PBillDiscAmtLabel";
			PBillDiscAmtLabel.Size = new System.Drawing.Size(75, 13);
			PBillDiscAmtLabel.TabIndex = 388;
			PBillDiscAmtLabel.Text = "PBill Disc Amt:";
			// 
			// PBillDiscPerLabel
			// 
			PBillDiscPerLabel.AutoSize = true;
			PBillDiscPerLabel.Location = new System.Drawing.Point(21, 485);
			PBillDiscPerLabel.Name = "PBillDiscPerLabel";
			PBillDiscPerLabel.Size = new System.Drawing.Size(73, 13);
			PBillDiscPerLabel.TabIndex = 390;
			PBillDiscPerLabel.Text = "PBill Disc Per:";
			// 
			// PVoucherLabel
			// 
			PVoucherLabel.AutoSize = true;
			PVoucherLabel.Location = new System.Drawing.Point(217, 24);
			PVoucherLabel.Name = "PVoucherLabel";
			PVoucherLabel.Size = new System.Drawing.Size(57, 13);
			PVoucherLabel.TabIndex = 392;
			PVoucherLabel.Text = "PVoucher:";
			// 
			// UserNameLabel
			// 
			UserNameLabel.AutoSize = true;
			UserNameLabel.Location = new System.Drawing.Point(1286, 241);
			UserNameLabel.Name = "UserNameLabel";
			UserNameLabel.Size = new System.Drawing.Size(63, 13);
			UserNameLabel.TabIndex = 0;
			UserNameLabel.Text = "User Name:";
			// 
			// PerTypeLabel
			// 
			PerTypeLabel.AutoSize = true;
			PerTypeLabel.Location = new System.Drawing.Point(217, 62);
			PerTypeLabel.Name = "PerTypeLabel";
			PerTypeLabel.Size = new System.Drawing.Size(53, 13);
			PerTypeLabel.TabIndex = 393;
			PerTypeLabel.Text = "Per Type:";
			// 
			// DordaFenDBDataSet
			// 
			this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
			this.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
			// 
			// UserAcc2BindingSource
			// 
			this.UserAcc2BindingSource.DataMember = "UserAcc2";
			this.UserAcc2BindingSource.DataSource = this.DordaFenDBDataSet;
			// 
			// UserAcc2TableAdapter
			// 
			this.UserAcc2TableAdapter.ClearBeforeFill = true;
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
			this.TableAdapterManager.UserAcc2TableAdapter = this.UserAcc2TableAdapter;
			this.TableAdapterManager.UsrPrmissTableAdapter = this.UsrPrmissTableAdapter;
			this.TableAdapterManager.VCRefHeadTableAdapter = null;
			this.TableAdapterManager.VoucherNamesTBLTableAdapter = null;
			this.TableAdapterManager.VoucherSettingTBLTableAdapter = null;
			this.TableAdapterManager.WIPStagesTableAdapter = null;
			this.TableAdapterManager.YearEndBalanceTBLTableAdapter = null;
			this.TableAdapterManager.ZPOSReportTableAdapter = null;
			// 
			// UsrPrmissTableAdapter
			// 
			this.UsrPrmissTableAdapter.ClearBeforeFill = true;
			// 
			// UserAcc2BindingNavigator
			// 
			this.UserAcc2BindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
			this.UserAcc2BindingNavigator.BindingSource = this.UserAcc2BindingSource;
			this.UserAcc2BindingNavigator.CountItem = this.BindingNavigatorCountItem;
			this.UserAcc2BindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
			this.UserAcc2BindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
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
			this.UserAcc2BindingNavigatorSaveItem});
			this.UserAcc2BindingNavigator.Location = new System.Drawing.Point(0, 0);
			this.UserAcc2BindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
			this.UserAcc2BindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
			this.UserAcc2BindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
			this.UserAcc2BindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
			this.UserAcc2BindingNavigator.Name = "UserAcc2BindingNavigator";
			this.UserAcc2BindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
			this.UserAcc2BindingNavigator.Size = new System.Drawing.Size(1155, 25);
			this.UserAcc2BindingNavigator.TabIndex = 0;
			this.UserAcc2BindingNavigator.Text = "BindingNavigator1";
			this.UserAcc2BindingNavigator.Visible = false;
			// 
			// BindingNavigatorAddNewItem
			// 
			this.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorAddNewItem.Image = ((System.Drawing.Image)(componentResourceManager.GetObject("BindingNavigatorAddNewItem.Image")));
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
			this.BindingNavigatorDeleteItem.Image = ((System.Drawing.Image)(componentResourceManager.GetObject("BindingNavigatorDeleteItem.Image")));
			this.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
			this.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 22);
			this.BindingNavigatorDeleteItem.Text = "Delete";
			// 
			// BindingNavigatorMoveFirstItem
			// 
			this.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorMoveFirstItem.Image = ((System.Drawing.Image)(componentResourceManager.GetObject("BindingNavigatorMoveFirstItem.Image")));
			this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
			this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
			this.BindingNavigatorMoveFirstItem.Text = "Move first";
			// 
			// BindingNavigatorMovePreviousItem
			// 
			this.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorMovePreviousItem.Image = ((System.Drawing.Image)(componentResourceManager.GetObject("BindingNavigatorMovePreviousItem.Image")));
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
			this.BindingNavigatorMoveNextItem.Image = ((System.Drawing.Image)(componentResourceManager.GetObject("BindingNavigatorMoveNextItem.Image")));
			this.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
			this.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
			this.BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 22);
			this.BindingNavigatorMoveNextItem.Text = "Move next";
			// 
			// BindingNavigatorMoveLastItem
			// 
			this.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.BindingNavigatorMoveLastItem.Image = ((System.Drawing.Image)(componentResourceManager.GetObject("BindingNavigatorMoveLastItem.Image")));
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
			// UserAcc2BindingNavigatorSaveItem
			// 
			this.UserAcc2BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.UserAcc2BindingNavigatorSaveItem.Image = ((System.Drawing.Image)(componentResourceManager.GetObject("UserAcc2BindingNavigatorSaveItem.Image")));
			this.UserAcc2BindingNavigatorSaveItem.Name = "UserAcc2BindingNavigatorSaveItem";
			this.UserAcc2BindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
			this.UserAcc2BindingNavigatorSaveItem.Text = "Save Data";
			// 
			// UserAcc2DataGridView
			// 
			this.UserAcc2DataGridView.AllowUserToAddRows = false;
			this.UserAcc2DataGridView.AllowUserToDeleteRows = false;
			this.UserAcc2DataGridView.AutoGenerateColumns = false;
			this.UserAcc2DataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
			this.UserAcc2DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.UserAcc2DataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
			this.UserAcc2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.UserAcc2DataGridView.ColumnHeadersVisible = false;
			this.UserAcc2DataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
			this.DataGridViewTextBoxColumn2,
			this.Password,
			this.UserRoll,
			this.UsrBranch,
			this.AllowedPC,
			this.BranchAccess,
			this.UsrPin});
			this.UserAcc2DataGridView.DataSource = this.UserAcc2BindingSource;
			dataGridViewCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle.BackColor = System.Drawing.SystemColors.Control;
			dataGridViewCellStyle.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			dataGridViewCellStyle.ForeColor = System.Drawing.SystemColors.ControlText;
			dataGridViewCellStyle.SelectionBackColor = System.Drawing.Color.Turquoise;
			dataGridViewCellStyle.SelectionForeColor = System.Drawing.Color.Black;
			dataGridViewCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
			this.UserAcc2DataGridView.DefaultCellStyle = dataGridViewCellStyle;
			this.UserAcc2DataGridView.Location = new System.Drawing.Point(13, 52);
			this.UserAcc2DataGridView.Name = "UserAcc2DataGridView";
			this.UserAcc2DataGridView.ReadOnly = true;
			this.UserAcc2DataGridView.RowHeadersVisible = false;
			this.UserAcc2DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
			this.UserAcc2DataGridView.Size = new System.Drawing.Size(271, 253);
			this.UserAcc2DataGridView.TabIndex = 1;
			// 
			// DataGridViewTextBoxColumn2
			// 
			this.DataGridViewTextBoxColumn2.DataPropertyName = "UserName";
			this.DataGridViewTextBoxColumn2.HeaderText = "UserName";
			this.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
			this.DataGridViewTextBoxColumn2.ReadOnly = true;
			this.DataGridViewTextBoxColumn2.Width = 150;
			// 
			// Password
			// 
			this.Password.DataPropertyName = "Password";
			this.Password.HeaderText = "Password";
			this.Password.Name = "Password";
			this.Password.ReadOnly = true;
			this.Password.Visible = false;
			// 
			// UserRoll
			// 
			this.UserRoll.DataPropertyName = "UserRoll";
			this.UserRoll.HeaderText = "UserRoll";
			this.UserRoll.Name = "UserRoll";
			this.UserRoll.ReadOnly = true;
			this.UserRoll.Visible = false;
			// 
			// UsrBranch
			// 
			this.UsrBranch.DataPropertyName = "UsrBranch";
			this.UsrBranch.HeaderText = "UsrBranch";
			this.UsrBranch.Name = "UsrBranch";
			this.UsrBranch.ReadOnly = true;
			// 
			// AllowedPC
			// 
			this.AllowedPC.DataPropertyName = "AllowedPC";
			this.AllowedPC.HeaderText = "AllowedPC";
			this.AllowedPC.Name = "AllowedPC";
			this.AllowedPC.ReadOnly = true;
			this.AllowedPC.Visible = false;
			// 
			// BranchAccess
			// 
			this.BranchAccess.DataPropertyName = "BranchAccess";
			this.BranchAccess.HeaderText = "BranchAccess";
			this.BranchAccess.Name = "BranchAccess";
			this.BranchAccess.ReadOnly = true;
			this.BranchAccess.Visible = false;
			// 
			// UsrPin
			// 
			this.UsrPin.DataPropertyName = "UsrPin";
			this.UsrPin.HeaderText = "UsrPin";
			this.UsrPin.Name = "UsrPin";
			this.UsrPin.ReadOnly = true;
			this.UsrPin.Visible = false;
			// 
			// UsrPrmissBindingSource
			// 
			this.UsrPrmissBindingSource.DataMember = "UsrPrmiss";
			this.UsrPrmissBindingSource.DataSource = this.DordaFenDBDataSet;
			// 
			// UsrPrmissDataGridView
			// 
			this.UsrPrmissDataGridView.AllowUserToAddRows = false;
			this.UsrPrmissDataGridView.AllowUserToDeleteRows = false;
			this.UsrPrmissDataGridView.AutoGenerateColumns = false;
			this.UsrPrmissDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
			this.UsrPrmissDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.UsrPrmissDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
			this.UsrPrmissDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
			this.UsrPrmissDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.UsrPrmissDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
			this.DataGridViewTextBoxColumn21,
			this.DataGridViewTextBoxColumn4,
			this.DataGridViewTextBoxColumn5,
			this.DataGridViewTextBoxColumn6,
			this.DataGridViewTextBoxColumn7,
			this.DataGridViewTextBoxColumn8,
			this.DataGridViewTextBoxColumn9,
			this.DataGridViewTextBoxColumn10,
			this.DataGridViewTextBoxColumn11,
			this.DataGridViewTextBoxColumn12,
			this.DataGridViewTextBoxColumn13,
			this.DataGridViewTextBoxColumn14,
			this.DataGridViewTextBoxColumn15,
			this.DataGridViewTextBoxColumn16,
			this.DataGridViewTextBoxColumn17,
			this.DataGridViewTextBoxColumn18,
			this.DataGridViewTextBoxColumn19,
			this.DataGridViewTextBoxColumn20});
			this.UsrPrmissDataGridView.DataSource = this.UsrPrmissBindingSource;
			dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control;
			dataGridViewCellStyle2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			dataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText;
			dataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise;
			dataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black;
			dataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
			this.UsrPrmissDataGridView.DefaultCellStyle = dataGridViewCellStyle2;
			this.UsrPrmissDataGridView.Location = new System.Drawing.Point(6, 6);
			this.UsrPrmissDataGridView.Name = "UsrPrmissDataGridView";
			this.UsrPrmissDataGridView.RowHeadersVisible = false;
			this.UsrPrmissDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
			this.UsrPrmissDataGridView.Size = new System.Drawing.Size(920, 520);
			this.UsrPrmissDataGridView.TabIndex = 2;
			// 
			// DataGridViewTextBoxColumn21
			// 
			this.DataGridViewTextBoxColumn21.DataPropertyName = "PVoucher";
			this.DataGridViewTextBoxColumn21.HeaderText = "Voucher";
			this.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
			this.DataGridViewTextBoxColumn21.ReadOnly = true;
			this.DataGridViewTextBoxColumn21.Width = 130;
			// 
			// DataGridViewTextBoxColumn4
			// 
			this.DataGridViewTextBoxColumn4.DataPropertyName = "PView";
			this.DataGridViewTextBoxColumn4.FalseValue = "Block";
			this.DataGridViewTextBoxColumn4.HeaderText = "View";
			this.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
			this.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn4.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn4.Width = 45;
			// 
			// DataGridViewTextBoxColumn5
			// 
			this.DataGridViewTextBoxColumn5.DataPropertyName = "PNew";
			this.DataGridViewTextBoxColumn5.FalseValue = "Block";
			this.DataGridViewTextBoxColumn5.HeaderText = "New";
			this.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
			this.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn5.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn5.Width = 45;
			// 
			// DataGridViewTextBoxColumn6
			// 
			this.DataGridViewTextBoxColumn6.DataPropertyName = "PEdit";
			this.DataGridViewTextBoxColumn6.FalseValue = "Block";
			this.DataGridViewTextBoxColumn6.HeaderText = "Edit";
			this.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
			this.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn6.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn6.Width = 45;
			// 
			// DataGridViewTextBoxColumn7
			// 
			this.DataGridViewTextBoxColumn7.DataPropertyName = "PDelete";
			this.DataGridViewTextBoxColumn7.FalseValue = "Block";
			this.DataGridViewTextBoxColumn7.HeaderText = "Delete";
			this.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
			this.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn7.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn7.Width = 45;
			// 
			// DataGridViewTextBoxColumn8
			// 
			this.DataGridViewTextBoxColumn8.DataPropertyName = "PViewPrevious";
			this.DataGridViewTextBoxColumn8.FalseValue = "Block";
			this.DataGridViewTextBoxColumn8.HeaderText = "ViewPrevious";
			this.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
			this.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn8.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn8.Width = 45;
			// 
			// DataGridViewTextBoxColumn9
			// 
			this.DataGridViewTextBoxColumn9.DataPropertyName = "PPrint";
			this.DataGridViewTextBoxColumn9.FalseValue = "Block";
			this.DataGridViewTextBoxColumn9.HeaderText = "Print";
			this.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
			this.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn9.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn9.Width = 45;
			// 
			// DataGridViewTextBoxColumn10
			// 
			this.DataGridViewTextBoxColumn10.DataPropertyName = "POptions";
			this.DataGridViewTextBoxColumn10.FalseValue = "Block";
			this.DataGridViewTextBoxColumn10.HeaderText = "Option";
			this.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
			this.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn10.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn10.Width = 45;
			// 
			// DataGridViewTextBoxColumn11
			// 
			this.DataGridViewTextBoxColumn11.DataPropertyName = "PImport";
			this.DataGridViewTextBoxColumn11.FalseValue = "Block";
			this.DataGridViewTextBoxColumn11.HeaderText = "Import";
			this.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
			this.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn11.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn11.Width = 45;
			// 
			// DataGridViewTextBoxColumn12
			// 
			this.DataGridViewTextBoxColumn12.DataPropertyName = "PAttach";
			this.DataGridViewTextBoxColumn12.FalseValue = "Block";
			this.DataGridViewTextBoxColumn12.HeaderText = "AttachDoc";
			this.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
			this.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn12.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn12.Width = 45;
			// 
			// DataGridViewTextBoxColumn13
			// 
			this.DataGridViewTextBoxColumn13.DataPropertyName = "PExtraAcc";
			this.DataGridViewTextBoxColumn13.FalseValue = "Block";
			this.DataGridViewTextBoxColumn13.HeaderText = "ExtraAcc";
			this.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
			this.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn13.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn13.Width = 45;
			// 
			// DataGridViewTextBoxColumn14
			// 
			this.DataGridViewTextBoxColumn14.DataPropertyName = "PShowProfit";
			this.DataGridViewTextBoxColumn14.FalseValue = "Block";
			this.DataGridViewTextBoxColumn14.HeaderText = "ShowProfit";
			this.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
			this.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn14.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn14.Width = 45;
			// 
			// DataGridViewTextBoxColumn15
			// 
			this.DataGridViewTextBoxColumn15.DataPropertyName = "PBillWiseSettle";
			this.DataGridViewTextBoxColumn15.FalseValue = "Block";
			this.DataGridViewTextBoxColumn15.HeaderText = "BillWiseSettle";
			this.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
			this.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn15.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn15.Width = 45;
			// 
			// DataGridViewTextBoxColumn16
			// 
			this.DataGridViewTextBoxColumn16.DataPropertyName = "PDateEdit";
			this.DataGridViewTextBoxColumn16.FalseValue = "Block";
			this.DataGridViewTextBoxColumn16.HeaderText = "EditDate";
			this.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
			this.DataGridViewTextBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn16.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn16.Width = 45;
			// 
			// DataGridViewTextBoxColumn17
			// 
			this.DataGridViewTextBoxColumn17.DataPropertyName = "PItemDiscPer";
			this.DataGridViewTextBoxColumn17.FalseValue = "Block";
			this.DataGridViewTextBoxColumn17.HeaderText = "Disc %";
			this.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
			this.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn17.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn17.Width = 45;
			// 
			// DataGridViewTextBoxColumn18
			// 
			this.DataGridViewTextBoxColumn18.DataPropertyName = "PItemDiscAmt";
			this.DataGridViewTextBoxColumn18.FalseValue = "Block";
			this.DataGridViewTextBoxColumn18.HeaderText = "Disc Amt";
			this.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
			this.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn18.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn18.Width = 45;
			// 
			// DataGridViewTextBoxColumn19
			// 
			this.DataGridViewTextBoxColumn19.DataPropertyName = "PBillDiscAmt";
			this.DataGridViewTextBoxColumn19.FalseValue = "Block";
			this.DataGridViewTextBoxColumn19.HeaderText = "BillDiscAmt ";
			this.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
			this.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn19.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn19.Width = 45;
			// 
			// DataGridViewTextBoxColumn20
			// 
			this.DataGridViewTextBoxColumn20.DataPropertyName = "PBillDiscPer";
			this.DataGridViewTextBoxColumn20.FalseValue = "Block";
			this.DataGridViewTextBoxColumn20.HeaderText = "BillDisc %";
			this.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
			this.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewTextBoxColumn20.TrueValue = "Allow";
			this.DataGridViewTextBoxColumn20.Width = 45;
			// 
			// TabControl1
			// 
			this.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons;
			this.TabControl1.Controls.Add(this.TabPage1);
			this.TabControl1.Controls.Add(this.TabPage2);
			this.TabControl1.Controls.Add(this.TabPage3);
			this.TabControl1.Controls.Add(this.TabPage4);
			this.TabControl1.Controls.Add(this.TabPage5);
			this.TabControl1.Controls.Add(this.TabPage6);
			this.TabControl1.Location = new System.Drawing.Point(289, 22);
			this.TabControl1.Name = "TabControl1";
			this.TabControl1.SelectedIndex = 0;
			this.TabControl1.Size = new System.Drawing.Size(941, 593);
			this.TabControl1.TabIndex = 4;
			// 
			// TabPage1
			// 
			this.TabPage1.Controls.Add(this.SavBtn);
			this.TabPage1.Controls.Add(this.UsrPrmissDataGridView);
			this.TabPage1.Location = new System.Drawing.Point(4, 25);
			this.TabPage1.Name = "TabPage1";
			this.TabPage1.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage1.Size = new System.Drawing.Size(933, 564);
			this.TabPage1.TabIndex = 0;
			this.TabPage1.Text = "Vouchers";
			this.TabPage1.UseVisualStyleBackColor = true;
			// 
			// SavBtn
			// 
			this.SavBtn.BackColor = System.Drawing.Color.Teal;
			this.SavBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.SavBtn.FlatAppearance.BorderSize = 0;
			this.SavBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			this.SavBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.SavBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.SavBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.SavBtn.ForeColor = System.Drawing.Color.White;
			this.SavBtn.Location = new System.Drawing.Point(6, 532);
			this.SavBtn.Name = "SavBtn";
			this.SavBtn.Size = new System.Drawing.Size(132, 26);
			this.SavBtn.TabIndex = 397;
			this.SavBtn.Text = "Save";
			this.SavBtn.UseVisualStyleBackColor = false;
			// 
			// TabPage2
			// 
			this.TabPage2.Controls.Add(this.pintxt);
			this.TabPage2.Controls.Add(this.Button10);
			this.TabPage2.Controls.Add(this.BranchAccCmb);
			this.TabPage2.Controls.Add(this.Button1);
			this.TabPage2.Controls.Add(this.PcnameTXT);
			this.TabPage2.Controls.Add(this.SvBtn);
			this.TabPage2.Controls.Add(this.Button25);
			this.TabPage2.Controls.Add(this.Button24);
			this.TabPage2.Controls.Add(this.Button23);
			this.TabPage2.Controls.Add(this.Button20);
			this.TabPage2.Controls.Add(this.BranchTxt);
			this.TabPage2.Controls.Add(this.RollTxt);
			this.TabPage2.Controls.Add(this.PassTxt);
			this.TabPage2.Controls.Add(this.UnameTxt);
			this.TabPage2.Controls.Add(this.ComboBox2);
			this.TabPage2.Location = new System.Drawing.Point(4, 25);
			this.TabPage2.Name = "TabPage2";
			this.TabPage2.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage2.Size = new System.Drawing.Size(933, 564);
			this.TabPage2.TabIndex = 1;
			this.TabPage2.Text = "New";
			this.TabPage2.UseVisualStyleBackColor = true;
			// 
			// pintxt
			// 
			this.pintxt.Location = new System.Drawing.Point(399, 210);
			this.pintxt.Name = "pintxt";
			this.pintxt.PasswordChar = '*';
			this.pintxt.Size = new System.Drawing.Size(266, 20);
			this.pintxt.TabIndex = 405;
			// 
			// Button10
			// 
			this.Button10.BackColor = System.Drawing.Color.Teal;
			this.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.Button10.FlatAppearance.BorderSize = 0;
			this.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			this.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			this.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button10.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button10.ForeColor = System.Drawing.Color.White;
			this.Button10.Location = new System.Drawing.Point(279, 210);
			this.Button10.Name = "Button10";
			this.Button10.Size = new System.Drawing.Size(121, 20);
			this.Button10.TabIndex = 404;
			this.Button10.Text = "PIN";
			this.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button10.UseVisualStyleBackColor = false;
			// 
			// BranchAccCmb
			// 
			this.BranchAccCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.BranchAccCmb.FormattingEnabled = true;
			this.BranchAccCmb.Items.AddRange(new object[] {
			"All Branches",
			"Selected Branch Only"});
			this.BranchAccCmb.Location = new System.Drawing.Point(539, 271);
			this.BranchAccCmb.Name = "BranchAccCmb";
			this.BranchAccCmb.Size = new System.Drawing.Size(126, 21);
			this.BranchAccCmb.TabIndex = 403;
			// 
			// Button1
			// 
			this.Button1.BackColor = System.Drawing.Color.Teal;
			this.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.Button1.FlatAppearance.BorderSize = 0;
			this.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			this.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			this.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button1.ForeColor = System.Drawing.Color.White;
			this.Button1.Location = new System.Drawing.Point(279, 304);
			this.Button1.Name = "Button1";
			this.Button1.Size = new System.Drawing.Size(120, 47);
			this.Button1.TabIndex = 122;
			this.Button1.Text = "Assigned PC";
			this.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button1.UseVisualStyleBackColor = false;
			// 
			// PcnameTXT
			// 
			this.PcnameTXT.Location = new System.Drawing.Point(398, 331);
			this.PcnameTXT.Name = "PcnameTXT";
			this.PcnameTXT.Size = new System.Drawing.Size(267, 20);
			this.PcnameTXT.TabIndex = 401;
			// 
			// SvBtn
			// 
			this.SvBtn.BackColor = System.Drawing.Color.Teal;
			this.SvBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.SvBtn.FlatAppearance.BorderSize = 0;
			this.SvBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			this.SvBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.SvBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.SvBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.SvBtn.ForeColor = System.Drawing.Color.White;
			this.SvBtn.Location = new System.Drawing.Point(279, 363);
			this.SvBtn.Name = "SvBtn";
			this.SvBtn.Size = new System.Drawing.Size(386, 34);
			this.SvBtn.TabIndex = 120;
			this.SvBtn.Text = "Save";
			this.SvBtn.UseVisualStyleBackColor = false;
			// 
			// Button25
			// 
			this.Button25.BackColor = System.Drawing.Color.Teal;
			this.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.Button25.FlatAppearance.BorderSize = 0;
			this.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			this.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			this.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button25.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button25.ForeColor = System.Drawing.Color.White;
			this.Button25.Location = new System.Drawing.Point(279, 271);
			this.Button25.Name = "Button25";
			this.Button25.Size = new System.Drawing.Size(121, 21);
			this.Button25.TabIndex = 119;
			this.Button25.Text = "Branch";
			this.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button25.UseVisualStyleBackColor = false;
			// 
			// Button24
			// 
			this.Button24.BackColor = System.Drawing.Color.Teal;
			this.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.Button24.FlatAppearance.BorderSize = 0;
			this.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			this.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			this.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button24.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button24.ForeColor = System.Drawing.Color.White;
			this.Button24.Location = new System.Drawing.Point(279, 181);
			this.Button24.Name = "Button24";
			this.Button24.Size = new System.Drawing.Size(121, 20);
			this.Button24.TabIndex = 118;
			this.Button24.Text = "Password";
			this.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button24.UseVisualStyleBackColor = false;
			// 
			// Button23
			// 
			this.Button23.BackColor = System.Drawing.Color.Teal;
			this.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.Button23.FlatAppearance.BorderSize = 0;
			this.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			this.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			this.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button23.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button23.ForeColor = System.Drawing.Color.White;
			this.Button23.Location = new System.Drawing.Point(279, 239);
			this.Button23.Name = "Button23";
			this.Button23.Size = new System.Drawing.Size(120, 21);
			this.Button23.TabIndex = 117;
			this.Button23.Text = "User Roll";
			this.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button23.UseVisualStyleBackColor = false;
			// 
			// Button20
			// 
			this.Button20.BackColor = System.Drawing.Color.Teal;
			this.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.Button20.FlatAppearance.BorderSize = 0;
			this.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			this.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			this.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button20.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button20.ForeColor = System.Drawing.Color.White;
			this.Button20.Location = new System.Drawing.Point(279, 150);
			this.Button20.Name = "Button20";
			this.Button20.Size = new System.Drawing.Size(121, 20);
			this.Button20.TabIndex = 116;
			this.Button20.Text = "User Name";
			this.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button20.UseVisualStyleBackColor = false;
			// 
			// BranchTxt
			// 
			this.BranchTxt.DataSource = this.BranchHeadTblBindingSource;
			this.BranchTxt.DisplayMember = "BranchName";
			this.BranchTxt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.BranchTxt.FormattingEnabled = true;
			this.BranchTxt.Location = new System.Drawing.Point(399, 271);
			this.BranchTxt.Name = "BranchTxt";
			this.BranchTxt.Size = new System.Drawing.Size(141, 21);
			this.BranchTxt.TabIndex = 115;
			// 
			// BranchHeadTblBindingSource
			// 
			this.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
			this.BranchHeadTblBindingSource.DataSource = this.DordaFenDBDataSet;
			// 
			// RollTxt
			// 
			this.RollTxt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.RollTxt.FormattingEnabled = true;
			this.RollTxt.Items.AddRange(new object[] {
			"Admin",
			"User"});
			this.RollTxt.Location = new System.Drawing.Point(399, 239);
			this.RollTxt.Name = "RollTxt";
			this.RollTxt.Size = new System.Drawing.Size(266, 21);
			this.RollTxt.TabIndex = 114;
			// 
			// PassTxt
			// 
			this.PassTxt.Location = new System.Drawing.Point(399, 181);
			this.PassTxt.Name = "PassTxt";
			this.PassTxt.PasswordChar = '*';
			this.PassTxt.Size = new System.Drawing.Size(266, 20);
			this.PassTxt.TabIndex = 113;
			// 
			// UnameTxt
			// 
			this.UnameTxt.Location = new System.Drawing.Point(399, 150);
			this.UnameTxt.Name = "UnameTxt";
			this.UnameTxt.Size = new System.Drawing.Size(266, 20);
			this.UnameTxt.TabIndex = 112;
			// 
			// ComboBox2
			// 
			this.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.ComboBox2.FormattingEnabled = true;
			this.ComboBox2.Items.AddRange(new object[] {
			"Allow to login any computer",
			"Allow to login specified computer"});
			this.ComboBox2.Location = new System.Drawing.Point(398, 304);
			this.ComboBox2.Name = "ComboBox2";
			this.ComboBox2.Size = new System.Drawing.Size(267, 21);
			this.ComboBox2.TabIndex = 400;
			// 
			// TabPage3
			// 
			this.TabPage3.Controls.Add(this.JournalSaveBtn);
			this.TabPage3.Controls.Add(this.DataGridView1);
			this.TabPage3.Location = new System.Drawing.Point(4, 25);
			this.TabPage3.Name = "TabPage3";
			this.TabPage3.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage3.Size = new System.Drawing.Size(933, 564);
			this.TabPage3.TabIndex = 2;
			this.TabPage3.Text = "Journals";
			this.TabPage3.UseVisualStyleBackColor = true;
			// 
			// JournalSaveBtn
			// 
			this.JournalSaveBtn.BackColor = System.Drawing.Color.Teal;
			this.JournalSaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.JournalSaveBtn.FlatAppearance.BorderSize = 0;
			this.JournalSaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			this.JournalSaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.JournalSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.JournalSaveBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.JournalSaveBtn.ForeColor = System.Drawing.Color.White;
			this.JournalSaveBtn.Location = new System.Drawing.Point(6, 532);
			this.JournalSaveBtn.Name = "JournalSaveBtn";
			this.JournalSaveBtn.Size = new System.Drawing.Size(132, 26);
			this.JournalSaveBtn.TabIndex = 398;
			this.JournalSaveBtn.Text = "Save";
			this.JournalSaveBtn.UseVisualStyleBackColor = false;
			// 
			// DataGridView1
			// 
			this.DataGridView1.AllowUserToAddRows = false;
			this.DataGridView1.AllowUserToDeleteRows = false;
			this.DataGridView1.AutoGenerateColumns = false;
			this.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control;
			this.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
			this.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
			this.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.DataGridView1.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
			this.DataGridViewTextBoxColumn1,
			this.DataGridViewCheckBoxColumn1,
			this.DataGridViewCheckBoxColumn2,
			this.DataGridViewCheckBoxColumn3,
			this.DataGridViewCheckBoxColumn4,
			this.DataGridViewCheckBoxColumn5,
			this.DataGridViewCheckBoxColumn6,
			this.DataGridViewCheckBoxColumn7,
			this.DataGridViewCheckBoxColumn9,
			this.DataGridViewCheckBoxColumn12,
			this.DataGridViewCheckBoxColumn13});
			this.DataGridView1.DataSource = this.UsrPrmissBindingSource1;
			dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control;
			dataGridViewCellStyle3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			dataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText;
			dataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Turquoise;
			dataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black;
			dataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
			this.DataGridView1.DefaultCellStyle = dataGridViewCellStyle3;
			this.DataGridView1.Location = new System.Drawing.Point(3, 6);
			this.DataGridView1.Name = "DataGridView1";
			this.DataGridView1.RowHeadersVisible = false;
			this.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
			this.DataGridView1.Size = new System.Drawing.Size(920, 520);
			this.DataGridView1.TabIndex = 3;
			// 
			// DataGridViewTextBoxColumn1
			// 
			this.DataGridViewTextBoxColumn1.DataPropertyName = "PVoucher";
			this.DataGridViewTextBoxColumn1.HeaderText = "Voucher";
			this.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
			this.DataGridViewTextBoxColumn1.ReadOnly = true;
			this.DataGridViewTextBoxColumn1.Width = 130;
			// 
			// DataGridViewCheckBoxColumn1
			// 
			this.DataGridViewCheckBoxColumn1.DataPropertyName = "PView";
			this.DataGridViewCheckBoxColumn1.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn1.HeaderText = "View";
			this.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1";
			this.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn1.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn1.Width = 45;
			// 
			// DataGridViewCheckBoxColumn2
			// 
			this.DataGridViewCheckBoxColumn2.DataPropertyName = "PNew";
			this.DataGridViewCheckBoxColumn2.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn2.HeaderText = "New";
			this.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2";
			this.DataGridViewCheckBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn2.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn2.Width = 45;
			// 
			// DataGridViewCheckBoxColumn3
			// 
			this.DataGridViewCheckBoxColumn3.DataPropertyName = "PEdit";
			this.DataGridViewCheckBoxColumn3.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn3.HeaderText = "Edit";
			this.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3";
			this.DataGridViewCheckBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn3.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn3.Width = 45;
			// 
			// DataGridViewCheckBoxColumn4
			// 
			this.DataGridViewCheckBoxColumn4.DataPropertyName = "PDelete";
			this.DataGridViewCheckBoxColumn4.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn4.HeaderText = "Delete";
			this.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4";
			this.DataGridViewCheckBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn4.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn4.Width = 45;
			// 
			// DataGridViewCheckBoxColumn5
			// 
			this.DataGridViewCheckBoxColumn5.DataPropertyName = "PViewPrevious";
			this.DataGridViewCheckBoxColumn5.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn5.HeaderText = "ViewPrevious";
			this.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5";
			this.DataGridViewCheckBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn5.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn5.Width = 45;
			// 
			// DataGridViewCheckBoxColumn6
			// 
			this.DataGridViewCheckBoxColumn6.DataPropertyName = "PPrint";
			this.DataGridViewCheckBoxColumn6.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn6.HeaderText = "Print";
			this.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6";
			this.DataGridViewCheckBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn6.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn6.Width = 45;
			// 
			// DataGridViewCheckBoxColumn7
			// 
			this.DataGridViewCheckBoxColumn7.DataPropertyName = "POptions";
			this.DataGridViewCheckBoxColumn7.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn7.HeaderText = "Option";
			this.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7";
			this.DataGridViewCheckBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn7.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn7.Width = 45;
			// 
			// DataGridViewCheckBoxColumn9
			// 
			this.DataGridViewCheckBoxColumn9.DataPropertyName = "PAttach";
			this.DataGridViewCheckBoxColumn9.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn9.HeaderText = "AttachDoc";
			this.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9";
			this.DataGridViewCheckBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn9.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn9.Width = 45;
			// 
			// DataGridViewCheckBoxColumn12
			// 
			this.DataGridViewCheckBoxColumn12.DataPropertyName = "PBillWiseSettle";
			this.DataGridViewCheckBoxColumn12.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn12.HeaderText = "BillWiseSettle";
			this.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12";
			this.DataGridViewCheckBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn12.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn12.Width = 45;
			// 
			// DataGridViewCheckBoxColumn13
			// 
			this.DataGridViewCheckBoxColumn13.DataPropertyName = "PDateEdit";
			this.DataGridViewCheckBoxColumn13.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn13.HeaderText = "EditDate";
			this.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13";
			this.DataGridViewCheckBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn13.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn13.Width = 45;
			// 
			// UsrPrmissBindingSource1
			// 
			this.UsrPrmissBindingSource1.DataMember = "UsrPrmiss";
			this.UsrPrmissBindingSource1.DataSource = this.DordaFenDBDataSet;
			// 
			// TabPage4
			// 
			this.TabPage4.Controls.Add(this.DashSaveBtn);
			this.TabPage4.Controls.Add(this.DataGridView2);
			this.TabPage4.Location = new System.Drawing.Point(4, 25);
			this.TabPage4.Name = "TabPage4";
			this.TabPage4.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage4.Size = new System.Drawing.Size(933, 564);
			this.TabPage4.TabIndex = 3;
			this.TabPage4.Text = "DashBoard";
			this.TabPage4.UseVisualStyleBackColor = true;
			// 
			// DashSaveBtn
			// 
			this.DashSaveBtn.BackColor = System.Drawing.Color.Teal;
			this.DashSaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.DashSaveBtn.FlatAppearance.BorderSize = 0;
			this.DashSaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			this.DashSaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.DashSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.DashSaveBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.DashSaveBtn.ForeColor = System.Drawing.Color.White;
			this.DashSaveBtn.Location = new System.Drawing.Point(6, 532);
			this.DashSaveBtn.Name = "DashSaveBtn";
			this.DashSaveBtn.Size = new System.Drawing.Size(132, 26);
			this.DashSaveBtn.TabIndex = 400;
			this.DashSaveBtn.Text = "Save";
			this.DashSaveBtn.UseVisualStyleBackColor = false;
			// 
			// DataGridView2
			// 
			this.DataGridView2.AllowUserToAddRows = false;
			this.DataGridView2.AllowUserToDeleteRows = false;
			this.DataGridView2.AutoGenerateColumns = false;
			this.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control;
			this.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.DataGridView2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
			this.DataGridView2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
			this.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.DataGridView2.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
			this.DataGridViewTextBoxColumn3,
			this.DataGridViewCheckBoxColumn8});
			this.DataGridView2.DataSource = this.UsrPrmissBindingSource2;
			dataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control;
			dataGridViewCellStyle4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			dataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText;
			dataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Turquoise;
			dataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black;
			dataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
			this.DataGridView2.DefaultCellStyle = dataGridViewCellStyle4;
			this.DataGridView2.Location = new System.Drawing.Point(6, 6);
			this.DataGridView2.Name = "DataGridView2";
			this.DataGridView2.RowHeadersVisible = false;
			this.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
			this.DataGridView2.Size = new System.Drawing.Size(920, 520);
			this.DataGridView2.TabIndex = 399;
			// 
			// DataGridViewTextBoxColumn3
			// 
			this.DataGridViewTextBoxColumn3.DataPropertyName = "PVoucher";
			this.DataGridViewTextBoxColumn3.HeaderText = "Voucher";
			this.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
			this.DataGridViewTextBoxColumn3.ReadOnly = true;
			this.DataGridViewTextBoxColumn3.Width = 250;
			// 
			// DataGridViewCheckBoxColumn8
			// 
			this.DataGridViewCheckBoxColumn8.DataPropertyName = "PView";
			this.DataGridViewCheckBoxColumn8.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn8.HeaderText = "";
			this.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8";
			this.DataGridViewCheckBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn8.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn8.Width = 45;
			// 
			// UsrPrmissBindingSource2
			// 
			this.UsrPrmissBindingSource2.DataMember = "UsrPrmiss";
			this.UsrPrmissBindingSource2.DataSource = this.DordaFenDBDataSet;
			// 
			// TabPage5
			// 
			this.TabPage5.AutoScroll = true;
			this.TabPage5.Controls.Add(this.Button11);
			this.TabPage5.Controls.Add(this.UsrPinTextBox);
			this.TabPage5.Controls.Add(this.BranchAccessComboBox1);
			this.TabPage5.Controls.Add(this.Button8);
			this.TabPage5.Controls.Add(this.AllowedPCTextBox);
			this.TabPage5.Controls.Add(this.ComboBox3);
			this.TabPage5.Controls.Add(this.EditBtn);
			this.TabPage5.Controls.Add(this.Button2);
			this.TabPage5.Controls.Add(this.Button3);
			this.TabPage5.Controls.Add(this.Button6);
			this.TabPage5.Controls.Add(this.Button7);
			this.TabPage5.Controls.Add(this.UsrBranchComboBox);
			this.TabPage5.Controls.Add(this.UserRollComboBox);
			this.TabPage5.Controls.Add(this.PasswordTextBox);
			this.TabPage5.Controls.Add(this.UserNameTextBox1);
			this.TabPage5.Location = new System.Drawing.Point(4, 25);
			this.TabPage5.Name = "TabPage5";
			this.TabPage5.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage5.Size = new System.Drawing.Size(933, 564);
			this.TabPage5.TabIndex = 4;
			this.TabPage5.Text = "Edit";
			this.TabPage5.UseVisualStyleBackColor = true;
			// 
			// Button11
			// 
			this.Button11.BackColor = System.Drawing.Color.Teal;
			this.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.Button11.FlatAppearance.BorderSize = 0;
			this.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			this.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			this.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button11.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button11.ForeColor = System.Drawing.Color.White;
			this.Button11.Location = new System.Drawing.Point(273, 189);
			this.Button11.Name = "Button11";
			this.Button11.Size = new System.Drawing.Size(121, 20);
			this.Button11.TabIndex = 406;
			this.Button11.Text = "PIN";
			this.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button11.UseVisualStyleBackColor = false;
			// 
			// UsrPinTextBox
			// 
			this.UsrPinTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UserAcc2BindingSource, "UsrPin", true));
			this.UsrPinTextBox.Location = new System.Drawing.Point(394, 189);
			this.UsrPinTextBox.Name = "UsrPinTextBox";
			this.UsrPinTextBox.PasswordChar = '*';
			this.UsrPinTextBox.Size = new System.Drawing.Size(265, 20);
			this.UsrPinTextBox.TabIndex = 405;
			// 
			// BranchAccessComboBox1
			// 
			this.BranchAccessComboBox1.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UserAcc2BindingSource, "BranchAccess", true));
			this.BranchAccessComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.BranchAccessComboBox1.FormattingEnabled = true;
			this.BranchAccessComboBox1.Items.AddRange(new object[] {
			"All Branches",
			"Selected Branch Only"});
			this.BranchAccessComboBox1.Location = new System.Drawing.Point(542, 248);
			this.BranchAccessComboBox1.Name = "BranchAccessComboBox1";
			this.BranchAccessComboBox1.Size = new System.Drawing.Size(117, 21);
			this.BranchAccessComboBox1.TabIndex = 404;
			// 
			// Button8
			// 
			this.Button8.BackColor = System.Drawing.Color.Teal;
			this.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.Button8.FlatAppearance.BorderSize = 0;
			this.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			this.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			this.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button8.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button8.ForeColor = System.Drawing.Color.White;
			this.Button8.Location = new System.Drawing.Point(273, 283);
			this.Button8.Name = "Button8";
			this.Button8.Size = new System.Drawing.Size(120, 47);
			this.Button8.TabIndex = 401;
			this.Button8.Text = "Assigned PC";
			this.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button8.UseVisualStyleBackColor = false;
			// 
			// AllowedPCTextBox
			// 
			this.AllowedPCTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UserAcc2BindingSource, "AllowedPC", true));
			this.AllowedPCTextBox.Location = new System.Drawing.Point(392, 310);
			this.AllowedPCTextBox.Name = "AllowedPCTextBox";
			this.AllowedPCTextBox.Size = new System.Drawing.Size(267, 20);
			this.AllowedPCTextBox.TabIndex = 403;
			// 
			// ComboBox3
			// 
			this.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.ComboBox3.FormattingEnabled = true;
			this.ComboBox3.Items.AddRange(new object[] {
			"Allow to login any computer",
			"Allow to login specified computer"});
			this.ComboBox3.Location = new System.Drawing.Point(392, 283);
			this.ComboBox3.Name = "ComboBox3";
			this.ComboBox3.Size = new System.Drawing.Size(267, 21);
			this.ComboBox3.TabIndex = 402;
			// 
			// EditBtn
			// 
			this.EditBtn.BackColor = System.Drawing.Color.Teal;
			this.EditBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.EditBtn.FlatAppearance.BorderSize = 0;
			this.EditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			this.EditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.EditBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.EditBtn.ForeColor = System.Drawing.Color.White;
			this.EditBtn.Location = new System.Drawing.Point(273, 342);
			this.EditBtn.Name = "EditBtn";
			this.EditBtn.Size = new System.Drawing.Size(387, 34);
			this.EditBtn.TabIndex = 125;
			this.EditBtn.Text = "Edit";
			this.EditBtn.UseVisualStyleBackColor = false;
			// 
			// Button2
			// 
			this.Button2.BackColor = System.Drawing.Color.Teal;
			this.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.Button2.FlatAppearance.BorderSize = 0;
			this.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			this.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			this.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button2.ForeColor = System.Drawing.Color.White;
			this.Button2.Location = new System.Drawing.Point(273, 248);
			this.Button2.Name = "Button2";
			this.Button2.Size = new System.Drawing.Size(121, 21);
			this.Button2.TabIndex = 124;
			this.Button2.Text = "Branch";
			this.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button2.UseVisualStyleBackColor = false;
			// 
			// Button3
			// 
			this.Button3.BackColor = System.Drawing.Color.Teal;
			this.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.Button3.FlatAppearance.BorderSize = 0;
			this.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			this.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			this.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button3.ForeColor = System.Drawing.Color.White;
			this.Button3.Location = new System.Drawing.Point(273, 161);
			this.Button3.Name = "Button3";
			this.Button3.Size = new System.Drawing.Size(121, 20);
			this.Button3.TabIndex = 123;
			this.Button3.Text = "Password";
			this.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button3.UseVisualStyleBackColor = false;
			// 
			// Button6
			// 
			this.Button6.BackColor = System.Drawing.Color.Teal;
			this.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.Button6.FlatAppearance.BorderSize = 0;
			this.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			this.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			this.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button6.ForeColor = System.Drawing.Color.White;
			this.Button6.Location = new System.Drawing.Point(273, 216);
			this.Button6.Name = "Button6";
			this.Button6.Size = new System.Drawing.Size(120, 21);
			this.Button6.TabIndex = 122;
			this.Button6.Text = "User Roll";
			this.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button6.UseVisualStyleBackColor = false;
			// 
			// Button7
			// 
			this.Button7.BackColor = System.Drawing.Color.Teal;
			this.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.Button7.FlatAppearance.BorderSize = 0;
			this.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
			this.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
			this.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button7.ForeColor = System.Drawing.Color.White;
			this.Button7.Location = new System.Drawing.Point(273, 131);
			this.Button7.Name = "Button7";
			this.Button7.Size = new System.Drawing.Size(121, 20);
			this.Button7.TabIndex = 121;
			this.Button7.Text = "User Name";
			this.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button7.UseVisualStyleBackColor = false;
			// 
			// UsrBranchComboBox
			// 
			this.UsrBranchComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UserAcc2BindingSource, "UsrBranch", true));
			this.UsrBranchComboBox.DataSource = this.BranchHeadTblBindingSource;
			this.UsrBranchComboBox.DisplayMember = "BranchName";
			this.UsrBranchComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.UsrBranchComboBox.FormattingEnabled = true;
			this.UsrBranchComboBox.Location = new System.Drawing.Point(394, 248);
			this.UsrBranchComboBox.Name = "UsrBranchComboBox";
			this.UsrBranchComboBox.Size = new System.Drawing.Size(149, 21);
			this.UsrBranchComboBox.TabIndex = 7;
			// 
			// UserRollComboBox
			// 
			this.UserRollComboBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UserAcc2BindingSource, "UserRoll", true));
			this.UserRollComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.UserRollComboBox.FormattingEnabled = true;
			this.UserRollComboBox.Items.AddRange(new object[] {
			"Admin",
			"User"});
			this.UserRollComboBox.Location = new System.Drawing.Point(393, 216);
			this.UserRollComboBox.Name = "UserRollComboBox";
			this.UserRollComboBox.Size = new System.Drawing.Size(266, 21);
			this.UserRollComboBox.TabIndex = 5;
			// 
			// PasswordTextBox
			// 
			this.PasswordTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UserAcc2BindingSource, "Password", true));
			this.PasswordTextBox.Location = new System.Drawing.Point(394, 161);
			this.PasswordTextBox.Name = "PasswordTextBox";
			this.PasswordTextBox.PasswordChar = '*';
			this.PasswordTextBox.Size = new System.Drawing.Size(265, 20);
			this.PasswordTextBox.TabIndex = 3;
			// 
			// UserNameTextBox1
			// 
			this.UserNameTextBox1.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UserAcc2BindingSource, "UserName", true));
			this.UserNameTextBox1.Enabled = false;
			this.UserNameTextBox1.Location = new System.Drawing.Point(394, 131);
			this.UserNameTextBox1.Name = "UserNameTextBox1";
			this.UserNameTextBox1.Size = new System.Drawing.Size(265, 20);
			this.UserNameTextBox1.TabIndex = 1;
			// 
			// TabPage6
			// 
			this.TabPage6.Controls.Add(this.DataGridView3);
			this.TabPage6.Controls.Add(this.Button9);
			this.TabPage6.Location = new System.Drawing.Point(4, 25);
			this.TabPage6.Name = "TabPage6";
			this.TabPage6.Padding = new System.Windows.Forms.Padding(3);
			this.TabPage6.Size = new System.Drawing.Size(933, 564);
			this.TabPage6.TabIndex = 5;
			this.TabPage6.Text = "Heads";
			this.TabPage6.UseVisualStyleBackColor = true;
			// 
			// DataGridView3
			// 
			this.DataGridView3.AllowUserToAddRows = false;
			this.DataGridView3.AllowUserToDeleteRows = false;
			this.DataGridView3.AutoGenerateColumns = false;
			this.DataGridView3.BackgroundColor = System.Drawing.SystemColors.Control;
			this.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.DataGridView3.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
			this.DataGridView3.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
			this.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.DataGridView3.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
			this.DataGridViewTextBoxColumn22,
			this.DataGridViewCheckBoxColumn10,
			this.DataGridViewCheckBoxColumn11,
			this.DataGridViewCheckBoxColumn14,
			this.DataGridViewCheckBoxColumn15});
			this.DataGridView3.DataSource = this.UsrPrmissBindingSource3;
			dataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
			dataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control;
			dataGridViewCellStyle5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			dataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText;
			dataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Turquoise;
			dataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black;
			dataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
			this.DataGridView3.DefaultCellStyle = dataGridViewCellStyle5;
			this.DataGridView3.Location = new System.Drawing.Point(6, 7);
			this.DataGridView3.Name = "DataGridView3";
			this.DataGridView3.RowHeadersVisible = false;
			this.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
			this.DataGridView3.Size = new System.Drawing.Size(920, 520);
			this.DataGridView3.TabIndex = 403;
			// 
			// DataGridViewTextBoxColumn22
			// 
			this.DataGridViewTextBoxColumn22.DataPropertyName = "PVoucher";
			this.DataGridViewTextBoxColumn22.HeaderText = "Voucher";
			this.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
			this.DataGridViewTextBoxColumn22.ReadOnly = true;
			this.DataGridViewTextBoxColumn22.Width = 130;
			// 
			// DataGridViewCheckBoxColumn10
			// 
			this.DataGridViewCheckBoxColumn10.DataPropertyName = "PView";
			this.DataGridViewCheckBoxColumn10.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn10.HeaderText = "View";
			this.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10";
			this.DataGridViewCheckBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn10.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn10.Width = 45;
			// 
			// DataGridViewCheckBoxColumn11
			// 
			this.DataGridViewCheckBoxColumn11.DataPropertyName = "PNew";
			this.DataGridViewCheckBoxColumn11.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn11.HeaderText = "New";
			this.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11";
			this.DataGridViewCheckBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn11.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn11.Width = 45;
			// 
			// DataGridViewCheckBoxColumn14
			// 
			this.DataGridViewCheckBoxColumn14.DataPropertyName = "PEdit";
			this.DataGridViewCheckBoxColumn14.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn14.HeaderText = "Edit";
			this.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14";
			this.DataGridViewCheckBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn14.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn14.Width = 45;
			// 
			// DataGridViewCheckBoxColumn15
			// 
			this.DataGridViewCheckBoxColumn15.DataPropertyName = "PDelete";
			this.DataGridViewCheckBoxColumn15.FalseValue = "Block";
			this.DataGridViewCheckBoxColumn15.HeaderText = "Delete";
			this.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15";
			this.DataGridViewCheckBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.True;
			this.DataGridViewCheckBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
			this.DataGridViewCheckBoxColumn15.TrueValue = "Allow";
			this.DataGridViewCheckBoxColumn15.Width = 45;
			// 
			// UsrPrmissBindingSource3
			// 
			this.UsrPrmissBindingSource3.DataMember = "UsrPrmiss";
			this.UsrPrmissBindingSource3.DataSource = this.DordaFenDBDataSet;
			// 
			// Button9
			// 
			this.Button9.BackColor = System.Drawing.Color.Teal;
			this.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Teal;
			this.Button9.FlatAppearance.BorderSize = 0;
			this.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			this.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button9.ForeColor = System.Drawing.Color.White;
			this.Button9.Location = new System.Drawing.Point(6, 532);
			this.Button9.Name = "Button9";
			this.Button9.Size = new System.Drawing.Size(132, 26);
			this.Button9.TabIndex = 402;
			this.Button9.Text = "Save";
			this.Button9.UseVisualStyleBackColor = false;
			// 
			// UserAcc2BindingSource1
			// 
			this.UserAcc2BindingSource1.DataMember = "UserAcc2";
			this.UserAcc2BindingSource1.DataSource = this.DordaFenDBDataSet;
			// 
			// Panel2
			// 
			this.Panel2.BackColor = System.Drawing.Color.Teal;
			this.Panel2.Controls.Add(this.Button5);
			this.Panel2.Controls.Add(this.TittleHead);
			this.Panel2.Controls.Add(this.Button4);
			this.Panel2.Dock = System.Windows.Forms.DockStyle.Top;
			this.Panel2.Location = new System.Drawing.Point(0, 0);
			this.Panel2.Name = "Panel2";
			this.Panel2.Size = new System.Drawing.Size(1233, 46);
			this.Panel2.TabIndex = 333;
			// 
			// Button5
			// 
			this.Button5.BackColor = System.Drawing.Color.Teal;
			this.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
			this.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White;
			this.Button5.FlatAppearance.BorderSize = 0;
			this.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
			this.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button5.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button5.ForeColor = System.Drawing.Color.White;
			this.Button5.Image = ((System.Drawing.Image)(componentResourceManager.GetObject("Button5.Image")));
			this.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button5.Location = new System.Drawing.Point(11, 4);
			this.Button5.Name = "Button5";
			this.Button5.Size = new System.Drawing.Size(42, 36);
			this.Button5.TabIndex = 190;
			this.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Button5.UseVisualStyleBackColor = false;
			// 
			// TittleHead
			// 
			this.TittleHead.AutoSize = true;
			this.TittleHead.BackColor = System.Drawing.Color.Transparent;
			this.TittleHead.Font = new System.Drawing.Font("Arial", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.TittleHead.ForeColor = System.Drawing.Color.White;
			this.TittleHead.Location = new System.Drawing.Point(60, 12);
			this.TittleHead.Name = "TittleHead";
			this.TittleHead.Size = new System.Drawing.Size(145, 24);
			this.TittleHead.TabIndex = 45;
			this.TittleHead.Text = "User Accounts";
			this.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// Button4
			// 
			this.Button4.BackColor = System.Drawing.Color.Teal;
			this.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
			this.Button4.Dock = System.Windows.Forms.DockStyle.Right;
			this.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White;
			this.Button4.FlatAppearance.BorderSize = 0;
			this.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			this.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button4.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button4.ForeColor = System.Drawing.Color.White;
			this.Button4.Location = new System.Drawing.Point(1124, 0);
			this.Button4.Name = "Button4";
			this.Button4.Size = new System.Drawing.Size(109, 46);
			this.Button4.TabIndex = 41;
			this.Button4.Text = "X";
			this.Button4.UseVisualStyleBackColor = false;
			// 
			// RectangleShape2
			// 
			this.RectangleShape2.BackColor = System.Drawing.Color.Transparent;
			this.RectangleShape2.BorderColor = System.Drawing.Color.Teal;
			this.RectangleShape2.BorderWidth = 6;
			this.RectangleShape2.Location = new System.Drawing.Point(1298, 191);
			this.RectangleShape2.Name = "RectangleShape2";
			this.RectangleShape2.Size = new System.Drawing.Size(73, 18);
			// 
			// ShapeContainer1
			// 
			this.ShapeContainer1.Location = new System.Drawing.Point(0, 0);
			this.ShapeContainer1.Margin = new System.Windows.Forms.Padding(0);
			this.ShapeContainer1.Name = "ShapeContainer1";
			this.ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] {
			this.RectangleShape2});
			this.ShapeContainer1.Size = new System.Drawing.Size(1233, 623);
			this.ShapeContainer1.TabIndex = 334;
			this.ShapeContainer1.TabStop = false;
			// 
			// BranchHeadTblTableAdapter
			// 
			this.BranchHeadTblTableAdapter.ClearBeforeFill = true;
			// 
			// GroupBox5
			// 
			this.GroupBox5.Controls.Add(PerTypeLabel);
			this.GroupBox5.Controls.Add(this.PerTypeTextBox);
			this.GroupBox5.Controls.Add(PrmIDLabel);
			this.GroupBox5.Controls.Add(this.PrmIDTextBox);
			this.GroupBox5.Controls.Add(PerUserNameLabel);
			this.GroupBox5.Controls.Add(this.PerUserNameTextBox);
			this.GroupBox5.Controls.Add(PViewLabel);
			this.GroupBox5.Controls.Add(this.PViewTextBox);
			this.GroupBox5.Controls.Add(PNewLabel);
			this.GroupBox5.Controls.Add(this.PNewTextBox);
			this.GroupBox5.Controls.Add(PEditLabel);
			this.GroupBox5.Controls.Add(this.PEditTextBox);
			this.GroupBox5.Controls.Add(PDeleteLabel);
			this.GroupBox5.Controls.Add(this.PDeleteTextBox);
			this.GroupBox5.Controls.Add(PViewPreviousLabel);
			this.GroupBox5.Controls.Add(this.PViewPreviousTextBox);
			this.GroupBox5.Controls.Add(PPrintLabel);
			this.GroupBox5.Controls.Add(this.PPrintTextBox);
			this.GroupBox5.Controls.Add(POptionsLabel);
			this.GroupBox5.Controls.Add(this.POptionsTextBox);
			this.GroupBox5.Controls.Add(PImportLabel);
			this.GroupBox5.Controls.Add(this.PImportTextBox);
			this.GroupBox5.Controls.Add(PAttachLabel);
			this.GroupBox5.Controls.Add(this.PAttachTextBox);
			this.GroupBox5.Controls.Add(PExtraAccLabel);
			this.GroupBox5.Controls.Add(this.PExtraAccTextBox);
			this.GroupBox5.Controls.Add(PShowProfitLabel);
			this.GroupBox5.Controls.Add(this.PShowProfitTextBox);
			this.GroupBox5.Controls.Add(PBillWiseSettleLabel);
			this.GroupBox5.Controls.Add(this.PBillWiseSettleTextBox);
			this.GroupBox5.Controls.Add(PDateEditLabel);
			this.GroupBox5.Controls.Add(this.PDateEditTextBox);
			this.GroupBox5.Controls.Add(PItemDiscPerLabel);
			this.GroupBox5.Controls.Add(this.PItemDiscPerTextBox);
			this.GroupBox5.Controls.Add(PItemDiscAmtLabel);
			this.GroupBox5.Controls.Add(this.PItemDiscAmtTextBox);
			this.GroupBox5.Controls.Add(PBillDiscAmtLabel);
			this.GroupBox5.Controls.Add(this.PBillDiscAmtTextBox);
			this.GroupBox5.Controls.Add(PBillDiscPerLabel);
			this.GroupBox5.Controls.Add(this.PBillDiscPerTextBox);
			this.GroupBox5.Controls.Add(PVoucherLabel);
			this.GroupBox5.Controls.Add(this.PVoucherTextBox);
			this.GroupBox5.Location = new System.Drawing.Point(1279, 63);
			this.GroupBox5.Name = "GroupBox5";
			this.GroupBox5.Size = new System.Drawing.Size(107, 17);
			this.GroupBox5.TabIndex = 395;
			this.GroupBox5.TabStop = false;
			this.GroupBox5.Text = "User Vouchers";
			// 
			// PerTypeTextBox
			// 
			this.PerTypeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PerType", true));
			this.PerTypeTextBox.Location = new System.Drawing.Point(220, 78);
			this.PerTypeTextBox.Name = "PerTypeTextBox";
			this.PerTypeTextBox.Size = new System.Drawing.Size(100, 20);
			this.PerTypeTextBox.TabIndex = 394;
			// 
			// PrmIDTextBox
			// 
			this.PrmIDTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PrmID", true));
			this.PrmIDTextBox.Location = new System.Drawing.Point(114, 14);
			this.PrmIDTextBox.Name = "PrmIDTextBox";
			this.PrmIDTextBox.Size = new System.Drawing.Size(100, 20);
			this.PrmIDTextBox.TabIndex = 355;
			// 
			// PerUserNameTextBox
			// 
			this.PerUserNameTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PerUserName", true));
			this.PerUserNameTextBox.Location = new System.Drawing.Point(114, 40);
			this.PerUserNameTextBox.Name = "PerUserNameTextBox";
			this.PerUserNameTextBox.Size = new System.Drawing.Size(100, 20);
			this.PerUserNameTextBox.TabIndex = 357;
			// 
			// PViewTextBox
			// 
			this.PViewTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PView", true));
			this.PViewTextBox.Location = new System.Drawing.Point(114, 66);
			this.PViewTextBox.Name = "PViewTextBox";
			this.PViewTextBox.Size = new System.Drawing.Size(100, 20);
			this.PViewTextBox.TabIndex = 359;
			// 
			// PNewTextBox
			// 
			this.PNewTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PNew", true));
			this.PNewTextBox.Location = new System.Drawing.Point(114, 92);
			this.PNewTextBox.Name = "PNewTextBox";
			this.PNewTextBox.Size = new System.Drawing.Size(100, 20);
			this.PNewTextBox.TabIndex = 361;
			// 
			// PEditTextBox
			// 
			this.PEditTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PEdit", true));
			this.PEditTextBox.Location = new System.Drawing.Point(114, 118);
			this.PEditTextBox.Name = "PEditTextBox";
			this.PEditTextBox.Size = new System.Drawing.Size(100, 20);
			this.PEditTextBox.TabIndex = 363;
			// 
			// PDeleteTextBox
			// 
			this.PDeleteTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PDelete", true));
			this.PDeleteTextBox.Location = new System.Drawing.Point(114, 144);
			this.PDeleteTextBox.Name = "PDeleteTextBox";
			this.PDeleteTextBox.Size = new System.Drawing.Size(100, 20);
			this.PDeleteTextBox.TabIndex = 365;
			// 
			// PViewPreviousTextBox
			// 
			this.PViewPreviousTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PViewPrevious", true));
			this.PViewPreviousTextBox.Location = new System.Drawing.Point(114, 170);
			this.PViewPreviousTextBox.Name = "PViewPreviousTextBox";
			this.PViewPreviousTextBox.Size = new System.Drawing.Size(100, 20);
			this.PViewPreviousTextBox.TabIndex = 367;
			// 
			// PPrintTextBox
			// 
			this.PPrintTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PPrint", true));
			this.PPrintTextBox.Location = new System.Drawing.Point(114, 196);
			this.PPrintTextBox.Name = "PPrintTextBox";
			this.PPrintTextBox.Size = new System.Drawing.Size(100, 20);
			this.PPrintTextBox.TabIndex = 369;
			// 
			// POptionsTextBox
			// 
			this.POptionsTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "POptions", true));
			this.POptionsTextBox.Location = new System.Drawing.Point(114, 222);
			this.POptionsTextBox.Name = "POptionsTextBox";
			this.POptionsTextBox.Size = new System.Drawing.Size(100, 20);
			this.POptionsTextBox.TabIndex = 371;
			// 
			// PImportTextBox
			// 
			this.PImportTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PImport", true));
			this.PImportTextBox.Location = new System.Drawing.Point(114, 248);
			this.PImportTextBox.Name = "PImportTextBox";
			this.PImportTextBox.Size = new System.Drawing.Size(100, 20);
			this.PImportTextBox.TabIndex = 373;
			// 
			// PAttachTextBox
			// 
			this.PAttachTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PAttach", true));
			this.PAttachTextBox.Location = new System.Drawing.Point(114, 274);
			this.PAttachTextBox.Name = "PAttachTextBox";
			this.PAttachTextBox.Size = new System.Drawing.Size(100, 20);
			this.PAttachTextBox.TabIndex = 375;
			// 
			// PExtraAccTextBox
			// 
			this.PExtraAccTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PExtraAcc", true));
			this.PExtraAccTextBox.Location = new System.Drawing.Point(114, 300);
			this.PExtraAccTextBox.Name = "PExtraAccTextBox";
			this.PExtraAccTextBox.Size = new System.Drawing.Size(100, 20);
			this.PExtraAccTextBox.TabIndex = 377;
			// 
			// PShowProfitTextBox
			// 
			this.PShowProfitTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PShowProfit", true));
			this.PShowProfitTextBox.Location = new System.Drawing.Point(114, 326);
			this.PShowProfitTextBox.Name = "PShowProfitTextBox";
			this.PShowProfitTextBox.Size = new System.Drawing.Size(100, 20);
			this.PShowProfitTextBox.TabIndex = 379;
			// 
			// PBillWiseSettleTextBox
			// 
			this.PBillWiseSettleTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PBillWiseSettle", true));
			this.PBillWiseSettleTextBox.Location = new System.Drawing.Point(114, 352);
			this.PBillWiseSettleTextBox.Name = "PBillWiseSettleTextBox";
			this.PBillWiseSettleTextBox.Size = new System.Drawing.Size(100, 20);
			this.PBillWiseSettleTextBox.TabIndex = 381;
			// 
			// PDateEditTextBox
			// 
			this.PDateEditTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PDateEdit", true));
			this.PDateEditTextBox.Location = new System.Drawing.Point(114, 378);
			this.PDateEditTextBox.Name = "PDateEditTextBox";
			this.PDateEditTextBox.Size = new System.Drawing.Size(100, 20);
			this.PDateEditTextBox.TabIndex = 383;
			// 
			// PItemDiscPerTextBox
			// 
			this.PItemDiscPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PItemDiscPer", true));
			this.PItemDiscPerTextBox.Location = new System.Drawing.Point(114, 404);
			this.PItemDiscPerTextBox.Name = "PItemDiscPerTextBox";
			this.PItemDiscPerTextBox.Size = new System.Drawing.Size(100, 20);
			this.PItemDiscPerTextBox.TabIndex = 385;
			// 
			// PItemDiscAmtTextBox
			// 
			this.PItemDiscAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PItemDiscAmt", true));
			this.PItemDiscAmtTextBox.Location = new System.Drawing.Point(114, 430);
			this.PItemDiscAmtTextBox.Name = "PItemDiscAmtTextBox";
			this.PItemDiscAmtTextBox.Size = new System.Drawing.Size(100, 20);
			this.PItemDiscAmtTextBox.TabIndex = 387;
			// 
			// PBillDiscAmtTextBox
			// 
			this.PBillDiscAmtTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PBillDiscAmt", true));
			this.PBillDiscAmtTextBox.Location = new System.Drawing.Point(114, 456);
			this.PBillDiscAmtTextBox.Name = "PBillDiscAmtTextBox";
			this.PBillDiscAmtTextBox.Size = new System.Drawing.Size(100, 20);
			this.PBillDiscAmtTextBox.TabIndex = 389;
			// 
			// PBillDiscPerTextBox
			// 
			this.PBillDiscPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PBillDiscPer", true));
			this.PBillDiscPerTextBox.Location = new System.Drawing.Point(114, 482);
			this.PBillDiscPerTextBox.Name = "PBillDiscPerTextBox";
			this.PBillDiscPerTextBox.Size = new System.Drawing.Size(100, 20);
			this.PBillDiscPerTextBox.TabIndex = 391;
			// 
			// PVoucherTextBox
			// 
			this.PVoucherTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UsrPrmissBindingSource, "PVoucher", true));
			this.PVoucherTextBox.Location = new System.Drawing.Point(220, 40);
			this.PVoucherTextBox.Name = "PVoucherTextBox";
			this.PVoucherTextBox.Size = new System.Drawing.Size(100, 20);
			this.PVoucherTextBox.TabIndex = 393;
			// 
			// UserNameTextBox
			// 
			this.UserNameTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.UserAcc2BindingSource1, "UserName", true));
			this.UserNameTextBox.Location = new System.Drawing.Point(1289, 257);
			this.UserNameTextBox.Name = "UserNameTextBox";
			this.UserNameTextBox.Size = new System.Drawing.Size(190, 20);
			this.UserNameTextBox.TabIndex = 1;
			// 
			// NewUsr
			// 
			this.NewUsr.BackColor = System.Drawing.Color.Teal;
			this.NewUsr.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.NewUsr.FlatAppearance.BorderSize = 0;
			this.NewUsr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			this.NewUsr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.NewUsr.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.NewUsr.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.NewUsr.ForeColor = System.Drawing.Color.White;
			this.NewUsr.Location = new System.Drawing.Point(149, 589);
			this.NewUsr.Name = "NewUsr";
			this.NewUsr.Size = new System.Drawing.Size(132, 26);
			this.NewUsr.TabIndex = 396;
			this.NewUsr.Text = "Create New User";
			this.NewUsr.UseVisualStyleBackColor = false;
			// 
			// PermiBtn
			// 
			this.PermiBtn.BackColor = System.Drawing.Color.Teal;
			this.PermiBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
			this.PermiBtn.FlatAppearance.BorderSize = 0;
			this.PermiBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			this.PermiBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.PermiBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.PermiBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.PermiBtn.ForeColor = System.Drawing.Color.White;
			this.PermiBtn.Location = new System.Drawing.Point(10, 589);
			this.PermiBtn.Name = "PermiBtn";
			this.PermiBtn.Size = new System.Drawing.Size(132, 26);
			this.PermiBtn.TabIndex = 397;
			this.PermiBtn.Text = "Edit User";
			this.PermiBtn.UseVisualStyleBackColor = false;
			// 
			// ComboBox1
			// 
			this.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.ComboBox1.FormattingEnabled = true;
			this.ComboBox1.Items.AddRange(new object[] {
			"Voucher Permissions",
			"Journal Permissions",
			"DashBoard Permissions",
			"Report Permissions",
			"Analysis Permissions",
			"Tax Report Permissions",
			"Accounts Report Permissions",
			"Tools Permissions",
			"Other Permissions"});
			this.ComboBox1.Location = new System.Drawing.Point(1289, 311);
			this.ComboBox1.Name = "ComboBox1";
			this.ComboBox1.Size = new System.Drawing.Size(271, 21);
			this.ComboBox1.TabIndex = 399;
			// 
			// ListBox1
			// 
			this.ListBox1.BackColor = System.Drawing.SystemColors.Control;
			this.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.ListBox1.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.ListBox1.FormattingEnabled = true;
			this.ListBox1.ItemHeight = 18;
			this.ListBox1.Items.AddRange(new object[] {
			"Voucher Permissions",
			"Journal Permissions",
			"Head Permissions",
			"DashBoard Permissions",
			"Report Permissions",
			"Analysis Permissions",
			"Tax Report Permissions",
			"Accounts Report Permissions",
			"Tools Permissions",
			"Other Permissions",
			"Apps Permissions",
			"Project Management Permissions",
			"Net Profit Analysis"});
			this.ListBox1.Location = new System.Drawing.Point(15, 327);
			this.ListBox1.Name = "ListBox1";
			this.ListBox1.Size = new System.Drawing.Size(270, 252);
			this.ListBox1.TabIndex = 400;
			// 
			// VoucherNamesTBLBindingSource
			// 
			this.VoucherNamesTBLBindingSource.DataMember = "VoucherNamesTBL";
			this.VoucherNamesTBLBindingSource.DataSource = this.DordaFenDBDataSet;
			// 
			// VoucherNamesTBLTableAdapter
			// 
			this.VoucherNamesTBLTableAdapter.ClearBeforeFill = true;
			// 
			// VoucherNamesTBLDataGridView
			// 
			this.VoucherNamesTBLDataGridView.AllowUserToAddRows = false;
			this.VoucherNamesTBLDataGridView.AllowUserToDeleteRows = false;
			this.VoucherNamesTBLDataGridView.AutoGenerateColumns = false;
			this.VoucherNamesTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.VoucherNamesTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
			this.DataGridViewTextBoxColumn24,
			this.DataGridViewTextBoxColumn25});
			this.VoucherNamesTBLDataGridView.DataSource = this.VoucherNamesTBLBindingSource;
			this.VoucherNamesTBLDataGridView.Location = new System.Drawing.Point(1289, 350);
			this.VoucherNamesTBLDataGridView.Name = "VoucherNamesTBLDataGridView";
			this.VoucherNamesTBLDataGridView.ReadOnly = true;
			this.VoucherNamesTBLDataGridView.Size = new System.Drawing.Size(214, 220);
			this.VoucherNamesTBLDataGridView.TabIndex = 0;
			// 
			// DataGridViewTextBoxColumn24
			// 
			this.DataGridViewTextBoxColumn24.DataPropertyName = "VoucherName";
			this.DataGridViewTextBoxColumn24.HeaderText = "VoucherName";
			this.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
			this.DataGridViewTextBoxColumn24.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn25
			// 
			this.DataGridViewTextBoxColumn25.DataPropertyName = "VcType";
			this.DataGridViewTextBoxColumn25.HeaderText = "VcType";
			this.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
			this.DataGridViewTextBoxColumn25.ReadOnly = true;
			// 
			// UserAccount2
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(1233, 623);
			this.Controls.Add(this.Panel2);
			this.Controls.Add(this.VoucherNamesTBLDataGridView);
			this.Controls.Add(this.GroupBox5);
			this.Controls.Add(this.ComboBox1);
			this.Controls.Add(this.PermiBtn);
			this.Controls.Add(this.NewUsr);
			this.Controls.Add(UserNameLabel);
			this.Controls.Add(this.UserNameTextBox);
			this.Controls.Add(this.UserAcc2DataGridView);
			this.Controls.Add(this.ListBox1);
			this.Controls.Add(this.UserAcc2BindingNavigator);
			this.Controls.Add(this.TabControl1);
			this.Controls.Add(this.ShapeContainer1);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
			this.Name = "UserAccount2";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			this.Text = "UserAccount2";
			this.DordaFenDBDataSet.EndInit();
			((System.ComponentModel.ISupportInitialize)(this.UserAcc2BindingSource)).EndInit();
			this.UserAcc2BindingNavigator.EndInit();
			this.UserAcc2BindingNavigator.ResumeLayout(false);
			this.UserAcc2BindingNavigator.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.UserAcc2DataGridView)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.UsrPrmissBindingSource)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.UsrPrmissDataGridView)).EndInit();
			this.TabControl1.ResumeLayout(false);
			this.TabPage1.ResumeLayout(false);
			this.TabPage2.ResumeLayout(false);
			this.TabPage2.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.BranchHeadTblBindingSource)).EndInit();
			this.TabPage3.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.DataGridView1)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.UsrPrmissBindingSource1)).EndInit();
			this.TabPage4.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.DataGridView2)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.UsrPrmissBindingSource2)).EndInit();
			this.TabPage5.ResumeLayout(false);
			this.TabPage5.PerformLayout();
			this.TabPage6.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.DataGridView3)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.UsrPrmissBindingSource3)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.UserAcc2BindingSource1)).EndInit();
			this.Panel2.ResumeLayout(false);
			this.Panel2.PerformLayout();
			this.GroupBox5.ResumeLayout(false);
			this.GroupBox5.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.VoucherNamesTBLBindingSource)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.VoucherNamesTBLDataGridView)).EndInit();
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
