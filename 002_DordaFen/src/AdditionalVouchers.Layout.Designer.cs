namespace DordaFen
{
    using Microsoft.VisualBasic.CompilerServices;
    using Microsoft.VisualBasic;
    using System;
    using System.ComponentModel;
    using System.Data;
    using System.Diagnostics;
    using System.Drawing;
    using System.Windows.Forms;

    public partial class AdditionalVouchers : System.Windows.Forms.Form
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.Windows.Forms.Label VoucherNameLabel;
            System.Windows.Forms.Label VoucherNameLabel1;
            System.Windows.Forms.Label VcTypeLabel;
            System.Windows.Forms.Label VoucherTypeVCLabel;
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(AdditionalVouchers));
            this.Button4 = new System.Windows.Forms.Button();
            this.MoveLbl = new System.Windows.Forms.Label();
            this.RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
            this.ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
            this.Button8 = new System.Windows.Forms.Button();
            this.Button7 = new System.Windows.Forms.Button();
            this.VoucherTypeCombo = new System.Windows.Forms.ComboBox();
            this.SaveBtn2 = new System.Windows.Forms.Button();
            this.VoucherName = new System.Windows.Forms.TextBox();
            this.DordaFenDBDataSet = new DordaFenDBDataSet();
            this.VoucherSettingTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.VoucherSettingTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter();
            this.TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            this.BranchHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
            this.UserAcc2TableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter();
            this.UsrPrmissTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter();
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
            this.VoucherSettingTBLDataGridView = new System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn6 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn7 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn8 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn9 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn10 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn11 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn12 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn13 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn14 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn15 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn16 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn17 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn18 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn19 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn20 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn21 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn22 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn23 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn24 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn25 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn26 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn27 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn28 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn29 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn30 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn31 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn32 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn33 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn34 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn35 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn36 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn37 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn38 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn39 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn40 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn41 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn42 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn43 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn44 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn45 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn46 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn47 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn48 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn49 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn50 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn51 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn52 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn53 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn54 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn55 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn56 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn57 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn58 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn59 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn60 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn61 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn62 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn63 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn64 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn65 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn66 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn67 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn68 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn69 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn70 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn71 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn72 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn73 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn74 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn75 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn76 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn77 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn78 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn79 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn80 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn81 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn82 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn83 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn84 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn85 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn86 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn87 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.BranchHeadTblBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.BranchHeadTblDataGridView = new System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn89 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.VoucherNameTextBox = new System.Windows.Forms.TextBox();
            this.UsrPrmissBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.UsrPrmissDataGridView = new System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn91 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn109 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn90 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn92 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn93 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn94 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn95 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn96 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn97 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn98 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn99 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn100 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn101 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn102 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn103 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn104 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn105 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn106 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn107 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn108 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.UserAcc2BindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.UserAcc2DataGridView = new System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn111 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.VoucherNamesTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.VoucherNamesTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.VoucherNamesTBLTableAdapter();
            this.VoucherNameTextBox1 = new System.Windows.Forms.TextBox();
            this.VcTypeTextBox = new System.Windows.Forms.TextBox();
            this.pernewtxt = new System.Windows.Forms.TextBox();
            this.VoucherTypeVCTextBox = new System.Windows.Forms.TextBox();
            VoucherNameLabel = new System.Windows.Forms.Label();
            VoucherNameLabel1 = new System.Windows.Forms.Label();
            VcTypeLabel = new System.Windows.Forms.Label();
            VoucherTypeVCLabel = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.VoucherSettingTBLBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.VoucherSettingTBLBindingNavigator)).BeginInit();
            this.VoucherSettingTBLBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.VoucherSettingTBLDataGridView)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BranchHeadTblBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BranchHeadTblDataGridView)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.UsrPrmissBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.UsrPrmissDataGridView)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.UserAcc2BindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.UserAcc2DataGridView)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.VoucherNamesTBLBindingSource)).BeginInit();
            this.SuspendLayout();
            // 
            // VoucherNameLabel
            // 
            VoucherNameLabel.AutoSize = true;
            VoucherNameLabel.Location = new System.Drawing.Point(518, 113);
            VoucherNameLabel.Name = "VoucherNameLabel";
            VoucherNameLabel.Size = new System.Drawing.Size(81, 13);
            VoucherNameLabel.TabIndex = 0;
            VoucherNameLabel.Text = "Voucher Name:";
            // 
            // VoucherNameLabel1
            // 
            VoucherNameLabel1.AutoSize = true;
            VoucherNameLabel1.Location = new System.Drawing.Point(795, 281);
            VoucherNameLabel1.Name = "VoucherNameLabel1";
            VoucherNameLabel1.Size = new System.Drawing.Size(81, 13);
            VoucherNameLabel1.TabIndex = 0;
            VoucherNameLabel1.Text = "Voucher Name:";
            // 
            // VcTypeLabel
            // 
            VcTypeLabel.AutoSize = true;
            VcTypeLabel.Location = new System.Drawing.Point(826, 307);
            VcTypeLabel.Name = "VcTypeLabel";
            VcTypeLabel.Size = new System.Drawing.Size(50, 13);
            VcTypeLabel.TabIndex = 2;
            VcTypeLabel.Text = "Vc Type:";
            // 
            // VoucherTypeVCLabel
            // 
            VoucherTypeVCLabel.AutoSize = true;
            VoucherTypeVCLabel.Location = new System.Drawing.Point(782, 333);
            VoucherTypeVCLabel.Name = "VoucherTypeVCLabel";
            VoucherTypeVCLabel.Size = new System.Drawing.Size(94, 13);
            VoucherTypeVCLabel.TabIndex = 0;
            VoucherTypeVCLabel.Text = "Voucher Type VC:";
            // 
            // Button4
            // 
            this.Button4.BackColor = System.Drawing.Color.Teal;
            this.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.Button4.FlatAppearance.BorderSize = 0;
            this.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button4.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Button4.ForeColor = System.Drawing.Color.White;
            this.Button4.Location = new System.Drawing.Point(315, -1);
            this.Button4.Name = "Button4";
            this.Button4.Size = new System.Drawing.Size(94, 34);
            this.Button4.TabIndex = 447;
            this.Button4.Text = "X";
            this.Button4.UseVisualStyleBackColor = false;
            // 
            // MoveLbl
            // 
            this.MoveLbl.BackColor = System.Drawing.Color.Teal;
            this.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top;
            this.MoveLbl.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.MoveLbl.ForeColor = System.Drawing.Color.White;
            this.MoveLbl.Location = new System.Drawing.Point(0, 0);
            this.MoveLbl.Name = "MoveLbl";
            this.MoveLbl.Size = new System.Drawing.Size(407, 33);
            this.MoveLbl.TabIndex = 448;
            this.MoveLbl.Text = "  Additional Sub Vouchers";
            this.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // RectangleShape2
            // 
            this.RectangleShape2.BackColor = System.Drawing.Color.Transparent;
            this.RectangleShape2.BorderColor = System.Drawing.Color.Teal;
            this.RectangleShape2.BorderWidth = 6;
            this.RectangleShape2.Location = new System.Drawing.Point(763, 73);
            this.RectangleShape2.Name = "RectangleShape2";
            this.RectangleShape2.Size = new System.Drawing.Size(247, 75);
            // 
            // ShapeContainer1
            // 
            this.ShapeContainer1.Location = new System.Drawing.Point(0, 0);
            this.ShapeContainer1.Margin = new System.Windows.Forms.Padding(0);
            this.ShapeContainer1.Name = "ShapeContainer1";
            this.ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] {
            this.RectangleShape2});
            this.ShapeContainer1.Size = new System.Drawing.Size(407, 134);
            this.ShapeContainer1.TabIndex = 449;
            this.ShapeContainer1.TabStop = false;
            // 
            // Button8
            // 
            this.Button8.BackColor = System.Drawing.Color.Teal;
            this.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button8.FlatAppearance.BorderSize = 0;
            this.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button8.ForeColor = System.Drawing.Color.White;
            this.Button8.Location = new System.Drawing.Point(14, 71);
            this.Button8.Name = "Button8";
            this.Button8.Size = new System.Drawing.Size(111, 21);
            this.Button8.TabIndex = 454;
            this.Button8.Text = "Voucher Type";
            this.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button8.UseVisualStyleBackColor = false;
            // 
            // Button7
            // 
            this.Button7.BackColor = System.Drawing.Color.Teal;
            this.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button7.FlatAppearance.BorderSize = 0;
            this.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button7.ForeColor = System.Drawing.Color.White;
            this.Button7.Location = new System.Drawing.Point(14, 44);
            this.Button7.Name = "Button7";
            this.Button7.Size = new System.Drawing.Size(111, 20);
            this.Button7.TabIndex = 453;
            this.Button7.Text = "Voucher Name";
            this.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button7.UseVisualStyleBackColor = false;
            // 
            // VoucherTypeCombo
            // 
            this.VoucherTypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.VoucherTypeCombo.FormattingEnabled = true;
            this.VoucherTypeCombo.Items.AddRange(new object[] {
            "Sales",
            "Sales Return",
            "Purchase",
            "Purchase Return",
            "Stock Transfer",
            "Quotation",
            "Delivery Note",
            "Receipt Note",
            "Job Card",
            "Sales Order",
            "Purchase Order",
            "Opening Stock",
            "Stock Adjustment IN",
            "Stock Adjustment OUT",
            "Location Transfer",
            "Production",
            "Physical Stock",
            "Proforma Invoice",
            "Receipt",
            "Payment",
            "Contra",
            "Journal",
            "Opening",
            "JournalAdv"});
            this.VoucherTypeCombo.Location = new System.Drawing.Point(125, 71);
            this.VoucherTypeCombo.Name = "VoucherTypeCombo";
            this.VoucherTypeCombo.Size = new System.Drawing.Size(269, 21);
            this.VoucherTypeCombo.TabIndex = 452;
            // 
            // SaveBtn2
            // 
            this.SaveBtn2.BackColor = System.Drawing.Color.Teal;
            this.SaveBtn2.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.SaveBtn2.FlatAppearance.BorderSize = 0;
            this.SaveBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.SaveBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.SaveBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.SaveBtn2.ForeColor = System.Drawing.Color.White;
            this.SaveBtn2.Location = new System.Drawing.Point(286, 99);
            this.SaveBtn2.Name = "SaveBtn2";
            this.SaveBtn2.Size = new System.Drawing.Size(108, 23);
            this.SaveBtn2.TabIndex = 451;
            this.SaveBtn2.Text = "Create";
            this.SaveBtn2.UseVisualStyleBackColor = false;
            // 
            // VoucherName
            // 
            this.VoucherName.Location = new System.Drawing.Point(125, 44);
            this.VoucherName.Name = "VoucherName";
            this.VoucherName.Size = new System.Drawing.Size(269, 20);
            this.VoucherName.TabIndex = 450;
            // 
            // DordaFenDBDataSet
            // 
            this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            this.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // VoucherSettingTBLBindingSource
            // 
            this.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL";
            this.VoucherSettingTBLBindingSource.DataSource = this.DordaFenDBDataSet;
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
            this.TableAdapterManager.BranchHeadTblTableAdapter = this.BranchHeadTblTableAdapter;
            this.TableAdapterManager.BudgetAssignTableAdapter = null;
            this.TableAdapterManager.BudgetMainTableAdapter = null;
            this.TableAdapterManager.BVSettleTableAdapter = null;
            this.TableAdapterManager.CategoryHeadTableAdapter = null;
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
            this.TableAdapterManager.DBverTBLTableAdapter = null;
            this.TableAdapterManager.ERGTableAdapter = null;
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
            this.TableAdapterManager.SMSSettingsTBLTableAdapter = null;
            this.TableAdapterManager.SMSStoreTBLTableAdapter = null;
            this.TableAdapterManager.SMSTemplateTBLTableAdapter = null;
            this.TableAdapterManager.StateListTBLTableAdapter = null;
            this.TableAdapterManager.StkRptWidthRpTableAdapter = null;
            this.TableAdapterManager.StockLocationHeadTableAdapter = null;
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
            this.TableAdapterManager.VoucherSettingTBLTableAdapter = this.VoucherSettingTBLTableAdapter;
            this.TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // BranchHeadTblTableAdapter
            // 
            this.BranchHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // UserAcc2TableAdapter
            // 
            this.UserAcc2TableAdapter.ClearBeforeFill = true;
            // 
            // UsrPrmissTableAdapter
            // 
            this.UsrPrmissTableAdapter.ClearBeforeFill = true;
            // 
            // VoucherSettingTBLBindingNavigator
            // 
            this.VoucherSettingTBLBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
            this.VoucherSettingTBLBindingNavigator.BindingSource = this.VoucherSettingTBLBindingSource;
            this.VoucherSettingTBLBindingNavigator.CountItem = this.BindingNavigatorCountItem;
            this.VoucherSettingTBLBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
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
            this.VoucherSettingTBLBindingNavigator.Location = new System.Drawing.Point(0, 33);
            this.VoucherSettingTBLBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
            this.VoucherSettingTBLBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
            this.VoucherSettingTBLBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
            this.VoucherSettingTBLBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
            this.VoucherSettingTBLBindingNavigator.Name = "VoucherSettingTBLBindingNavigator";
            this.VoucherSettingTBLBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
            this.VoucherSettingTBLBindingNavigator.Size = new System.Drawing.Size(1115, 25);
            this.VoucherSettingTBLBindingNavigator.TabIndex = 455;
            this.VoucherSettingTBLBindingNavigator.Text = "BindingNavigator1";
            this.VoucherSettingTBLBindingNavigator.Visible = false;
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
            // VoucherSettingTBLBindingNavigatorSaveItem
            // 
            this.VoucherSettingTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.VoucherSettingTBLBindingNavigatorSaveItem.Image = ((System.Drawing.Image)(resources.GetObject("VoucherSettingTBLBindingNavigatorSaveItem.Image")));
            this.VoucherSettingTBLBindingNavigatorSaveItem.Name = "VoucherSettingTBLBindingNavigatorSaveItem";
            this.VoucherSettingTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            this.VoucherSettingTBLBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // VoucherSettingTBLDataGridView
            // 
            this.VoucherSettingTBLDataGridView.AllowUserToAddRows = false;
            this.VoucherSettingTBLDataGridView.AllowUserToDeleteRows = false;
            this.VoucherSettingTBLDataGridView.AutoGenerateColumns = false;
            this.VoucherSettingTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.VoucherSettingTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn1,
            this.DataGridViewTextBoxColumn2,
            this.DataGridViewTextBoxColumn3,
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
            this.DataGridViewTextBoxColumn20,
            this.DataGridViewTextBoxColumn21,
            this.DataGridViewTextBoxColumn22,
            this.DataGridViewTextBoxColumn23,
            this.DataGridViewTextBoxColumn24,
            this.DataGridViewTextBoxColumn25,
            this.DataGridViewTextBoxColumn26,
            this.DataGridViewTextBoxColumn27,
            this.DataGridViewTextBoxColumn28,
            this.DataGridViewTextBoxColumn29,
            this.DataGridViewTextBoxColumn30,
            this.DataGridViewTextBoxColumn31,
            this.DataGridViewTextBoxColumn32,
            this.DataGridViewTextBoxColumn33,
            this.DataGridViewTextBoxColumn34,
            this.DataGridViewTextBoxColumn35,
            this.DataGridViewTextBoxColumn36,
            this.DataGridViewTextBoxColumn37,
            this.DataGridViewTextBoxColumn38,
            this.DataGridViewTextBoxColumn39,
            this.DataGridViewTextBoxColumn40,
            this.DataGridViewTextBoxColumn41,
            this.DataGridViewTextBoxColumn42,
            this.DataGridViewTextBoxColumn43,
            this.DataGridViewTextBoxColumn44,
            this.DataGridViewTextBoxColumn45,
            this.DataGridViewTextBoxColumn46,
            this.DataGridViewTextBoxColumn47,
            this.DataGridViewTextBoxColumn48,
            this.DataGridViewTextBoxColumn49,
            this.DataGridViewTextBoxColumn50,
            this.DataGridViewTextBoxColumn51,
            this.DataGridViewTextBoxColumn52,
            this.DataGridViewTextBoxColumn53,
            this.DataGridViewTextBoxColumn54,
            this.DataGridViewTextBoxColumn55,
            this.DataGridViewTextBoxColumn56,
            this.DataGridViewTextBoxColumn57,
            this.DataGridViewTextBoxColumn58,
            this.DataGridViewTextBoxColumn59,
            this.DataGridViewTextBoxColumn60,
            this.DataGridViewTextBoxColumn61,
            this.DataGridViewTextBoxColumn62,
            this.DataGridViewTextBoxColumn63,
            this.DataGridViewTextBoxColumn64,
            this.DataGridViewTextBoxColumn65,
            this.DataGridViewTextBoxColumn66,
            this.DataGridViewTextBoxColumn67,
            this.DataGridViewTextBoxColumn68,
            this.DataGridViewTextBoxColumn69,
            this.DataGridViewTextBoxColumn70,
            this.DataGridViewTextBoxColumn71,
            this.DataGridViewTextBoxColumn72,
            this.DataGridViewTextBoxColumn73,
            this.DataGridViewTextBoxColumn74,
            this.DataGridViewTextBoxColumn75,
            this.DataGridViewTextBoxColumn76,
            this.DataGridViewTextBoxColumn77,
            this.DataGridViewTextBoxColumn78,
            this.DataGridViewTextBoxColumn79,
            this.DataGridViewTextBoxColumn80,
            this.DataGridViewTextBoxColumn81,
            this.DataGridViewTextBoxColumn82,
            this.DataGridViewTextBoxColumn83,
            this.DataGridViewTextBoxColumn84,
            this.DataGridViewTextBoxColumn85,
            this.DataGridViewTextBoxColumn86,
            this.DataGridViewTextBoxColumn87});
            this.VoucherSettingTBLDataGridView.DataSource = this.VoucherSettingTBLBindingSource;
            this.VoucherSettingTBLDataGridView.Location = new System.Drawing.Point(41, 183);
            this.VoucherSettingTBLDataGridView.Name = "VoucherSettingTBLDataGridView";
            this.VoucherSettingTBLDataGridView.ReadOnly = true;
            this.VoucherSettingTBLDataGridView.Size = new System.Drawing.Size(404, 134);
            this.VoucherSettingTBLDataGridView.TabIndex = 0;
            // 
            // DataGridViewTextBoxColumn1
            // 
            this.DataGridViewTextBoxColumn1.DataPropertyName = "VcSetID";
            this.DataGridViewTextBoxColumn1.HeaderText = "VcSetID";
            this.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            this.DataGridViewTextBoxColumn1.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn2
            // 
            this.DataGridViewTextBoxColumn2.DataPropertyName = "VoucherType";
            this.DataGridViewTextBoxColumn2.HeaderText = "VoucherType";
            this.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            this.DataGridViewTextBoxColumn2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn3
            // 
            this.DataGridViewTextBoxColumn3.DataPropertyName = "VoucherName";
            this.DataGridViewTextBoxColumn3.HeaderText = "VoucherName";
            this.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            this.DataGridViewTextBoxColumn3.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn4
            // 
            this.DataGridViewTextBoxColumn4.DataPropertyName = "VoucherBranch";
            this.DataGridViewTextBoxColumn4.HeaderText = "VoucherBranch";
            this.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            this.DataGridViewTextBoxColumn4.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn5
            // 
            this.DataGridViewTextBoxColumn5.DataPropertyName = "WSno";
            this.DataGridViewTextBoxColumn5.HeaderText = "WSno";
            this.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            this.DataGridViewTextBoxColumn5.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn6
            // 
            this.DataGridViewTextBoxColumn6.DataPropertyName = "WItem";
            this.DataGridViewTextBoxColumn6.HeaderText = "WItem";
            this.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            this.DataGridViewTextBoxColumn6.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn7
            // 
            this.DataGridViewTextBoxColumn7.DataPropertyName = "WDefLang";
            this.DataGridViewTextBoxColumn7.HeaderText = "WDefLang";
            this.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            this.DataGridViewTextBoxColumn7.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn8
            // 
            this.DataGridViewTextBoxColumn8.DataPropertyName = "WItemCode";
            this.DataGridViewTextBoxColumn8.HeaderText = "WItemCode";
            this.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            this.DataGridViewTextBoxColumn8.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn9
            // 
            this.DataGridViewTextBoxColumn9.DataPropertyName = "WBarCode";
            this.DataGridViewTextBoxColumn9.HeaderText = "WBarCode";
            this.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            this.DataGridViewTextBoxColumn9.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn10
            // 
            this.DataGridViewTextBoxColumn10.DataPropertyName = "WMode";
            this.DataGridViewTextBoxColumn10.HeaderText = "WMode";
            this.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            this.DataGridViewTextBoxColumn10.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn11
            // 
            this.DataGridViewTextBoxColumn11.DataPropertyName = "WUnit";
            this.DataGridViewTextBoxColumn11.HeaderText = "WUnit";
            this.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            this.DataGridViewTextBoxColumn11.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn12
            // 
            this.DataGridViewTextBoxColumn12.DataPropertyName = "WCategory";
            this.DataGridViewTextBoxColumn12.HeaderText = "WCategory";
            this.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            this.DataGridViewTextBoxColumn12.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn13
            // 
            this.DataGridViewTextBoxColumn13.DataPropertyName = "WManufacurer";
            this.DataGridViewTextBoxColumn13.HeaderText = "WManufacurer";
            this.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            this.DataGridViewTextBoxColumn13.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn14
            // 
            this.DataGridViewTextBoxColumn14.DataPropertyName = "WRack";
            this.DataGridViewTextBoxColumn14.HeaderText = "WRack";
            this.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            this.DataGridViewTextBoxColumn14.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn15
            // 
            this.DataGridViewTextBoxColumn15.DataPropertyName = "WBatchCode";
            this.DataGridViewTextBoxColumn15.HeaderText = "WBatchCode";
            this.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
            this.DataGridViewTextBoxColumn15.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn16
            // 
            this.DataGridViewTextBoxColumn16.DataPropertyName = "WExpDate";
            this.DataGridViewTextBoxColumn16.HeaderText = "WExpDate";
            this.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            this.DataGridViewTextBoxColumn16.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn17
            // 
            this.DataGridViewTextBoxColumn17.DataPropertyName = "WTaxClass";
            this.DataGridViewTextBoxColumn17.HeaderText = "WTaxClass";
            this.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            this.DataGridViewTextBoxColumn17.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn18
            // 
            this.DataGridViewTextBoxColumn18.DataPropertyName = "WTaxPer";
            this.DataGridViewTextBoxColumn18.HeaderText = "WTaxPer";
            this.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            this.DataGridViewTextBoxColumn18.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn19
            // 
            this.DataGridViewTextBoxColumn19.DataPropertyName = "WQty";
            this.DataGridViewTextBoxColumn19.HeaderText = "WQty";
            this.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            this.DataGridViewTextBoxColumn19.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn20
            // 
            this.DataGridViewTextBoxColumn20.DataPropertyName = "WRate";
            this.DataGridViewTextBoxColumn20.HeaderText = "WRate";
            this.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            this.DataGridViewTextBoxColumn20.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn21
            // 
            this.DataGridViewTextBoxColumn21.DataPropertyName = "WDiscPerPerQty";
            this.DataGridViewTextBoxColumn21.HeaderText = "WDiscPerPerQty";
            this.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            this.DataGridViewTextBoxColumn21.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn22
            // 
            this.DataGridViewTextBoxColumn22.DataPropertyName = "WDiscAmtPerQty";
            this.DataGridViewTextBoxColumn22.HeaderText = "WDiscAmtPerQty";
            this.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            this.DataGridViewTextBoxColumn22.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn23
            // 
            this.DataGridViewTextBoxColumn23.DataPropertyName = "WTaxablePerQty";
            this.DataGridViewTextBoxColumn23.HeaderText = "WTaxablePerQty";
            this.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            this.DataGridViewTextBoxColumn23.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn24
            // 
            this.DataGridViewTextBoxColumn24.DataPropertyName = "WTaxPerQty";
            this.DataGridViewTextBoxColumn24.HeaderText = "WTaxPerQty";
            this.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            this.DataGridViewTextBoxColumn24.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn25
            // 
            this.DataGridViewTextBoxColumn25.DataPropertyName = "WWithTaxPerQty";
            this.DataGridViewTextBoxColumn25.HeaderText = "WWithTaxPerQty";
            this.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            this.DataGridViewTextBoxColumn25.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn26
            // 
            this.DataGridViewTextBoxColumn26.DataPropertyName = "WSGSTPer";
            this.DataGridViewTextBoxColumn26.HeaderText = "WSGSTPer";
            this.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            this.DataGridViewTextBoxColumn26.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn27
            // 
            this.DataGridViewTextBoxColumn27.DataPropertyName = "WSGSTAmt";
            this.DataGridViewTextBoxColumn27.HeaderText = "WSGSTAmt";
            this.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            this.DataGridViewTextBoxColumn27.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn28
            // 
            this.DataGridViewTextBoxColumn28.DataPropertyName = "WCGSTPer";
            this.DataGridViewTextBoxColumn28.HeaderText = "WCGSTPer";
            this.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            this.DataGridViewTextBoxColumn28.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn29
            // 
            this.DataGridViewTextBoxColumn29.DataPropertyName = "WCGSTAmt";
            this.DataGridViewTextBoxColumn29.HeaderText = "WCGSTAmt";
            this.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            this.DataGridViewTextBoxColumn29.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn30
            // 
            this.DataGridViewTextBoxColumn30.DataPropertyName = "WIGSTPer";
            this.DataGridViewTextBoxColumn30.HeaderText = "WIGSTPer";
            this.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            this.DataGridViewTextBoxColumn30.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn31
            // 
            this.DataGridViewTextBoxColumn31.DataPropertyName = "WIGSTAmt";
            this.DataGridViewTextBoxColumn31.HeaderText = "WIGSTAmt";
            this.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
            this.DataGridViewTextBoxColumn31.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn32
            // 
            this.DataGridViewTextBoxColumn32.DataPropertyName = "WCESSPer";
            this.DataGridViewTextBoxColumn32.HeaderText = "WCESSPer";
            this.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
            this.DataGridViewTextBoxColumn32.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn33
            // 
            this.DataGridViewTextBoxColumn33.DataPropertyName = "WCESSAmt";
            this.DataGridViewTextBoxColumn33.HeaderText = "WCESSAmt";
            this.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
            this.DataGridViewTextBoxColumn33.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn34
            // 
            this.DataGridViewTextBoxColumn34.DataPropertyName = "WGrandTotal";
            this.DataGridViewTextBoxColumn34.HeaderText = "WGrandTotal";
            this.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
            this.DataGridViewTextBoxColumn34.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn35
            // 
            this.DataGridViewTextBoxColumn35.DataPropertyName = "WDiscTotal";
            this.DataGridViewTextBoxColumn35.HeaderText = "WDiscTotal";
            this.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35";
            this.DataGridViewTextBoxColumn35.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn36
            // 
            this.DataGridViewTextBoxColumn36.DataPropertyName = "WTaxableTotal";
            this.DataGridViewTextBoxColumn36.HeaderText = "WTaxableTotal";
            this.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36";
            this.DataGridViewTextBoxColumn36.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn37
            // 
            this.DataGridViewTextBoxColumn37.DataPropertyName = "WTaxTotal";
            this.DataGridViewTextBoxColumn37.HeaderText = "WTaxTotal";
            this.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37";
            this.DataGridViewTextBoxColumn37.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn38
            // 
            this.DataGridViewTextBoxColumn38.DataPropertyName = "WNetAmt";
            this.DataGridViewTextBoxColumn38.HeaderText = "WNetAmt";
            this.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38";
            this.DataGridViewTextBoxColumn38.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn39
            // 
            this.DataGridViewTextBoxColumn39.DataPropertyName = "PrintMode";
            this.DataGridViewTextBoxColumn39.HeaderText = "PrintMode";
            this.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
            this.DataGridViewTextBoxColumn39.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn40
            // 
            this.DataGridViewTextBoxColumn40.DataPropertyName = "RestrictRePrint";
            this.DataGridViewTextBoxColumn40.HeaderText = "RestrictRePrint";
            this.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40";
            this.DataGridViewTextBoxColumn40.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn41
            // 
            this.DataGridViewTextBoxColumn41.DataPropertyName = "BillDiscount";
            this.DataGridViewTextBoxColumn41.HeaderText = "BillDiscount";
            this.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41";
            this.DataGridViewTextBoxColumn41.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn42
            // 
            this.DataGridViewTextBoxColumn42.DataPropertyName = "ItemDiscountPer";
            this.DataGridViewTextBoxColumn42.HeaderText = "ItemDiscountPer";
            this.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
            this.DataGridViewTextBoxColumn42.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn43
            // 
            this.DataGridViewTextBoxColumn43.DataPropertyName = "ItemDiscountAmt";
            this.DataGridViewTextBoxColumn43.HeaderText = "ItemDiscountAmt";
            this.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43";
            this.DataGridViewTextBoxColumn43.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn44
            // 
            this.DataGridViewTextBoxColumn44.DataPropertyName = "ZeroValueVoucherProcess";
            this.DataGridViewTextBoxColumn44.HeaderText = "ZeroValueVoucherProcess";
            this.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44";
            this.DataGridViewTextBoxColumn44.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn45
            // 
            this.DataGridViewTextBoxColumn45.DataPropertyName = "ChaingeVCDateAndTime";
            this.DataGridViewTextBoxColumn45.HeaderText = "ChaingeVCDateAndTime";
            this.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45";
            this.DataGridViewTextBoxColumn45.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn46
            // 
            this.DataGridViewTextBoxColumn46.DataPropertyName = "Costing";
            this.DataGridViewTextBoxColumn46.HeaderText = "Costing";
            this.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
            this.DataGridViewTextBoxColumn46.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn47
            // 
            this.DataGridViewTextBoxColumn47.DataPropertyName = "SMSAction";
            this.DataGridViewTextBoxColumn47.HeaderText = "SMSAction";
            this.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47";
            this.DataGridViewTextBoxColumn47.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn48
            // 
            this.DataGridViewTextBoxColumn48.DataPropertyName = "SMSText";
            this.DataGridViewTextBoxColumn48.HeaderText = "SMSText";
            this.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48";
            this.DataGridViewTextBoxColumn48.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn49
            // 
            this.DataGridViewTextBoxColumn49.DataPropertyName = "PartySelection";
            this.DataGridViewTextBoxColumn49.HeaderText = "PartySelection";
            this.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
            this.DataGridViewTextBoxColumn49.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn50
            // 
            this.DataGridViewTextBoxColumn50.DataPropertyName = "DefaultItemSearchMode";
            this.DataGridViewTextBoxColumn50.HeaderText = "DefaultItemSearchMode";
            this.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
            this.DataGridViewTextBoxColumn50.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn51
            // 
            this.DataGridViewTextBoxColumn51.DataPropertyName = "EditRate";
            this.DataGridViewTextBoxColumn51.HeaderText = "EditRate";
            this.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
            this.DataGridViewTextBoxColumn51.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn52
            // 
            this.DataGridViewTextBoxColumn52.DataPropertyName = "ZeroValueItemEntry";
            this.DataGridViewTextBoxColumn52.HeaderText = "ZeroValueItemEntry";
            this.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52";
            this.DataGridViewTextBoxColumn52.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn53
            // 
            this.DataGridViewTextBoxColumn53.DataPropertyName = "NegativeStockProcess";
            this.DataGridViewTextBoxColumn53.HeaderText = "NegativeStockProcess";
            this.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53";
            this.DataGridViewTextBoxColumn53.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn54
            // 
            this.DataGridViewTextBoxColumn54.DataPropertyName = "DefaultPrintTemplate";
            this.DataGridViewTextBoxColumn54.HeaderText = "DefaultPrintTemplate";
            this.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54";
            this.DataGridViewTextBoxColumn54.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn55
            // 
            this.DataGridViewTextBoxColumn55.DataPropertyName = "VoucherHead";
            this.DataGridViewTextBoxColumn55.HeaderText = "VoucherHead";
            this.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55";
            this.DataGridViewTextBoxColumn55.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn56
            // 
            this.DataGridViewTextBoxColumn56.DataPropertyName = "VCToHead";
            this.DataGridViewTextBoxColumn56.HeaderText = "VCToHead";
            this.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56";
            this.DataGridViewTextBoxColumn56.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn57
            // 
            this.DataGridViewTextBoxColumn57.DataPropertyName = "VCNoHead";
            this.DataGridViewTextBoxColumn57.HeaderText = "VCNoHead";
            this.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57";
            this.DataGridViewTextBoxColumn57.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn58
            // 
            this.DataGridViewTextBoxColumn58.DataPropertyName = "Prefix";
            this.DataGridViewTextBoxColumn58.HeaderText = "Prefix";
            this.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58";
            this.DataGridViewTextBoxColumn58.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn59
            // 
            this.DataGridViewTextBoxColumn59.DataPropertyName = "Suffix";
            this.DataGridViewTextBoxColumn59.HeaderText = "Suffix";
            this.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59";
            this.DataGridViewTextBoxColumn59.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn60
            // 
            this.DataGridViewTextBoxColumn60.DataPropertyName = "LastINVNo";
            this.DataGridViewTextBoxColumn60.HeaderText = "LastINVNo";
            this.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60";
            this.DataGridViewTextBoxColumn60.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn61
            // 
            this.DataGridViewTextBoxColumn61.DataPropertyName = "TandC";
            this.DataGridViewTextBoxColumn61.HeaderText = "TandC";
            this.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61";
            this.DataGridViewTextBoxColumn61.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn62
            // 
            this.DataGridViewTextBoxColumn62.DataPropertyName = "DefPriceList";
            this.DataGridViewTextBoxColumn62.HeaderText = "DefPriceList";
            this.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62";
            this.DataGridViewTextBoxColumn62.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn63
            // 
            this.DataGridViewTextBoxColumn63.DataPropertyName = "DefEmployee";
            this.DataGridViewTextBoxColumn63.HeaderText = "DefEmployee";
            this.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63";
            this.DataGridViewTextBoxColumn63.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn64
            // 
            this.DataGridViewTextBoxColumn64.DataPropertyName = "DefMOP";
            this.DataGridViewTextBoxColumn64.HeaderText = "DefMOP";
            this.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64";
            this.DataGridViewTextBoxColumn64.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn65
            // 
            this.DataGridViewTextBoxColumn65.DataPropertyName = "WSearchItemName";
            this.DataGridViewTextBoxColumn65.HeaderText = "WSearchItemName";
            this.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65";
            this.DataGridViewTextBoxColumn65.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn66
            // 
            this.DataGridViewTextBoxColumn66.DataPropertyName = "WSearchDefLang";
            this.DataGridViewTextBoxColumn66.HeaderText = "WSearchDefLang";
            this.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66";
            this.DataGridViewTextBoxColumn66.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn67
            // 
            this.DataGridViewTextBoxColumn67.DataPropertyName = "WSearchItemCode";
            this.DataGridViewTextBoxColumn67.HeaderText = "WSearchItemCode";
            this.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67";
            this.DataGridViewTextBoxColumn67.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn68
            // 
            this.DataGridViewTextBoxColumn68.DataPropertyName = "WSearchBarcode";
            this.DataGridViewTextBoxColumn68.HeaderText = "WSearchBarcode";
            this.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68";
            this.DataGridViewTextBoxColumn68.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn69
            // 
            this.DataGridViewTextBoxColumn69.DataPropertyName = "WSearchCost";
            this.DataGridViewTextBoxColumn69.HeaderText = "WSearchCost";
            this.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69";
            this.DataGridViewTextBoxColumn69.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn70
            // 
            this.DataGridViewTextBoxColumn70.DataPropertyName = "WSearchRetail";
            this.DataGridViewTextBoxColumn70.HeaderText = "WSearchRetail";
            this.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70";
            this.DataGridViewTextBoxColumn70.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn71
            // 
            this.DataGridViewTextBoxColumn71.DataPropertyName = "WSearchWholeSale";
            this.DataGridViewTextBoxColumn71.HeaderText = "WSearchWholeSale";
            this.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71";
            this.DataGridViewTextBoxColumn71.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn72
            // 
            this.DataGridViewTextBoxColumn72.DataPropertyName = "WSearchMRP";
            this.DataGridViewTextBoxColumn72.HeaderText = "WSearchMRP";
            this.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72";
            this.DataGridViewTextBoxColumn72.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn73
            // 
            this.DataGridViewTextBoxColumn73.DataPropertyName = "LastVcNoB";
            this.DataGridViewTextBoxColumn73.HeaderText = "LastVcNoB";
            this.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73";
            this.DataGridViewTextBoxColumn73.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn74
            // 
            this.DataGridViewTextBoxColumn74.DataPropertyName = "TaxCalcMode";
            this.DataGridViewTextBoxColumn74.HeaderText = "TaxCalcMode";
            this.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74";
            this.DataGridViewTextBoxColumn74.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn75
            // 
            this.DataGridViewTextBoxColumn75.DataPropertyName = "WItemDescription";
            this.DataGridViewTextBoxColumn75.HeaderText = "WItemDescription";
            this.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75";
            this.DataGridViewTextBoxColumn75.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn76
            // 
            this.DataGridViewTextBoxColumn76.DataPropertyName = "WImportingReference";
            this.DataGridViewTextBoxColumn76.HeaderText = "WImportingReference";
            this.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76";
            this.DataGridViewTextBoxColumn76.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn77
            // 
            this.DataGridViewTextBoxColumn77.DataPropertyName = "WPartyItemReference";
            this.DataGridViewTextBoxColumn77.HeaderText = "WPartyItemReference";
            this.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77";
            this.DataGridViewTextBoxColumn77.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn78
            // 
            this.DataGridViewTextBoxColumn78.DataPropertyName = "WWarranty";
            this.DataGridViewTextBoxColumn78.HeaderText = "WWarranty";
            this.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78";
            this.DataGridViewTextBoxColumn78.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn79
            // 
            this.DataGridViewTextBoxColumn79.DataPropertyName = "WCountryOfOrigin";
            this.DataGridViewTextBoxColumn79.HeaderText = "WCountryOfOrigin";
            this.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79";
            this.DataGridViewTextBoxColumn79.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn80
            // 
            this.DataGridViewTextBoxColumn80.DataPropertyName = "WCustomize1";
            this.DataGridViewTextBoxColumn80.HeaderText = "WCustomize1";
            this.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80";
            this.DataGridViewTextBoxColumn80.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn81
            // 
            this.DataGridViewTextBoxColumn81.DataPropertyName = "WCustomize2";
            this.DataGridViewTextBoxColumn81.HeaderText = "WCustomize2";
            this.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81";
            this.DataGridViewTextBoxColumn81.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn82
            // 
            this.DataGridViewTextBoxColumn82.DataPropertyName = "WCustomize3";
            this.DataGridViewTextBoxColumn82.HeaderText = "WCustomize3";
            this.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82";
            this.DataGridViewTextBoxColumn82.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn83
            // 
            this.DataGridViewTextBoxColumn83.DataPropertyName = "DefaultStkLocation";
            this.DataGridViewTextBoxColumn83.HeaderText = "DefaultStkLocation";
            this.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83";
            this.DataGridViewTextBoxColumn83.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn84
            // 
            this.DataGridViewTextBoxColumn84.DataPropertyName = "MinMaxPriceVouchers";
            this.DataGridViewTextBoxColumn84.HeaderText = "MinMaxPriceVouchers";
            this.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84";
            this.DataGridViewTextBoxColumn84.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn85
            // 
            this.DataGridViewTextBoxColumn85.DataPropertyName = "SMSSendingMode";
            this.DataGridViewTextBoxColumn85.HeaderText = "SMSSendingMode";
            this.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85";
            this.DataGridViewTextBoxColumn85.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn86
            // 
            this.DataGridViewTextBoxColumn86.DataPropertyName = "DefTAXCatShortNo";
            this.DataGridViewTextBoxColumn86.HeaderText = "DefTAXCatShortNo";
            this.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86";
            this.DataGridViewTextBoxColumn86.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn87
            // 
            this.DataGridViewTextBoxColumn87.DataPropertyName = "SMSTemplateID";
            this.DataGridViewTextBoxColumn87.HeaderText = "SMSTemplateID";
            this.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87";
            this.DataGridViewTextBoxColumn87.ReadOnly = true;
            // 
            // BranchHeadTblBindingSource
            // 
            this.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
            this.BranchHeadTblBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // BranchHeadTblDataGridView
            // 
            this.BranchHeadTblDataGridView.AllowUserToAddRows = false;
            this.BranchHeadTblDataGridView.AllowUserToDeleteRows = false;
            this.BranchHeadTblDataGridView.AutoGenerateColumns = false;
            this.BranchHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.BranchHeadTblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn89});
            this.BranchHeadTblDataGridView.DataSource = this.BranchHeadTblBindingSource;
            this.BranchHeadTblDataGridView.Location = new System.Drawing.Point(451, 183);
            this.BranchHeadTblDataGridView.Name = "BranchHeadTblDataGridView";
            this.BranchHeadTblDataGridView.ReadOnly = true;
            this.BranchHeadTblDataGridView.Size = new System.Drawing.Size(183, 134);
            this.BranchHeadTblDataGridView.TabIndex = 0;
            // 
            // DataGridViewTextBoxColumn89
            // 
            this.DataGridViewTextBoxColumn89.DataPropertyName = "BranchName";
            this.DataGridViewTextBoxColumn89.HeaderText = "BranchName";
            this.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89";
            this.DataGridViewTextBoxColumn89.ReadOnly = true;
            // 
            // VoucherNameTextBox
            // 
            this.VoucherNameTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "VoucherName", true));
            this.VoucherNameTextBox.Location = new System.Drawing.Point(521, 129);
            this.VoucherNameTextBox.Name = "VoucherNameTextBox";
            this.VoucherNameTextBox.Size = new System.Drawing.Size(143, 20);
            this.VoucherNameTextBox.TabIndex = 1;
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
            this.UsrPrmissDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.UsrPrmissDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn91,
            this.DataGridViewTextBoxColumn109,
            this.DataGridViewTextBoxColumn90,
            this.DataGridViewTextBoxColumn92,
            this.DataGridViewTextBoxColumn93,
            this.DataGridViewTextBoxColumn94,
            this.DataGridViewTextBoxColumn95,
            this.DataGridViewTextBoxColumn96,
            this.DataGridViewTextBoxColumn97,
            this.DataGridViewTextBoxColumn98,
            this.DataGridViewTextBoxColumn99,
            this.DataGridViewTextBoxColumn100,
            this.DataGridViewTextBoxColumn101,
            this.DataGridViewTextBoxColumn102,
            this.DataGridViewTextBoxColumn103,
            this.DataGridViewTextBoxColumn104,
            this.DataGridViewTextBoxColumn105,
            this.DataGridViewTextBoxColumn106,
            this.DataGridViewTextBoxColumn107,
            this.DataGridViewTextBoxColumn108});
            this.UsrPrmissDataGridView.DataSource = this.UsrPrmissBindingSource;
            this.UsrPrmissDataGridView.Location = new System.Drawing.Point(41, 342);
            this.UsrPrmissDataGridView.Name = "UsrPrmissDataGridView";
            this.UsrPrmissDataGridView.ReadOnly = true;
            this.UsrPrmissDataGridView.Size = new System.Drawing.Size(404, 220);
            this.UsrPrmissDataGridView.TabIndex = 0;
            // 
            // DataGridViewTextBoxColumn91
            // 
            this.DataGridViewTextBoxColumn91.DataPropertyName = "PVoucher";
            this.DataGridViewTextBoxColumn91.HeaderText = "PVoucher";
            this.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91";
            this.DataGridViewTextBoxColumn91.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn109
            // 
            this.DataGridViewTextBoxColumn109.DataPropertyName = "PerType";
            this.DataGridViewTextBoxColumn109.HeaderText = "PerType";
            this.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109";
            this.DataGridViewTextBoxColumn109.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn90
            // 
            this.DataGridViewTextBoxColumn90.DataPropertyName = "PerUserName";
            this.DataGridViewTextBoxColumn90.HeaderText = "PerUserName";
            this.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90";
            this.DataGridViewTextBoxColumn90.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn92
            // 
            this.DataGridViewTextBoxColumn92.DataPropertyName = "PView";
            this.DataGridViewTextBoxColumn92.HeaderText = "PView";
            this.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92";
            this.DataGridViewTextBoxColumn92.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn93
            // 
            this.DataGridViewTextBoxColumn93.DataPropertyName = "PNew";
            this.DataGridViewTextBoxColumn93.HeaderText = "PNew";
            this.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93";
            this.DataGridViewTextBoxColumn93.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn94
            // 
            this.DataGridViewTextBoxColumn94.DataPropertyName = "PEdit";
            this.DataGridViewTextBoxColumn94.HeaderText = "PEdit";
            this.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94";
            this.DataGridViewTextBoxColumn94.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn95
            // 
            this.DataGridViewTextBoxColumn95.DataPropertyName = "PDelete";
            this.DataGridViewTextBoxColumn95.HeaderText = "PDelete";
            this.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95";
            this.DataGridViewTextBoxColumn95.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn96
            // 
            this.DataGridViewTextBoxColumn96.DataPropertyName = "PViewPrevious";
            this.DataGridViewTextBoxColumn96.HeaderText = "PViewPrevious";
            this.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96";
            this.DataGridViewTextBoxColumn96.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn97
            // 
            this.DataGridViewTextBoxColumn97.DataPropertyName = "PPrint";
            this.DataGridViewTextBoxColumn97.HeaderText = "PPrint";
            this.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97";
            this.DataGridViewTextBoxColumn97.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn98
            // 
            this.DataGridViewTextBoxColumn98.DataPropertyName = "POptions";
            this.DataGridViewTextBoxColumn98.HeaderText = "POptions";
            this.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98";
            this.DataGridViewTextBoxColumn98.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn99
            // 
            this.DataGridViewTextBoxColumn99.DataPropertyName = "PImport";
            this.DataGridViewTextBoxColumn99.HeaderText = "PImport";
            this.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99";
            this.DataGridViewTextBoxColumn99.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn100
            // 
            this.DataGridViewTextBoxColumn100.DataPropertyName = "PAttach";
            this.DataGridViewTextBoxColumn100.HeaderText = "PAttach";
            this.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100";
            this.DataGridViewTextBoxColumn100.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn101
            // 
            this.DataGridViewTextBoxColumn101.DataPropertyName = "PExtraAcc";
            this.DataGridViewTextBoxColumn101.HeaderText = "PExtraAcc";
            this.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101";
            this.DataGridViewTextBoxColumn101.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn102
            // 
            this.DataGridViewTextBoxColumn102.DataPropertyName = "PShowProfit";
            this.DataGridViewTextBoxColumn102.HeaderText = "PShowProfit";
            this.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102";
            this.DataGridViewTextBoxColumn102.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn103
            // 
            this.DataGridViewTextBoxColumn103.DataPropertyName = "PBillWiseSettle";
            this.DataGridViewTextBoxColumn103.HeaderText = "PBillWiseSettle";
            this.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103";
            this.DataGridViewTextBoxColumn103.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn104
            // 
            this.DataGridViewTextBoxColumn104.DataPropertyName = "PDateEdit";
            this.DataGridViewTextBoxColumn104.HeaderText = "PDateEdit";
            this.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104";
            this.DataGridViewTextBoxColumn104.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn105
            // 
            this.DataGridViewTextBoxColumn105.DataPropertyName = "PItemDiscPer";
            this.DataGridViewTextBoxColumn105.HeaderText = "PItemDiscPer";
            this.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105";
            this.DataGridViewTextBoxColumn105.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn106
            // 
            this.DataGridViewTextBoxColumn106.DataPropertyName = "PItemDiscAmt";
            this.DataGridViewTextBoxColumn106.HeaderText = "PItemDiscAmt";
            this.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106";
            this.DataGridViewTextBoxColumn106.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn107
            // 
            this.DataGridViewTextBoxColumn107.DataPropertyName = "PBillDiscAmt";
            this.DataGridViewTextBoxColumn107.HeaderText = "PBillDiscAmt";
            this.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107";
            this.DataGridViewTextBoxColumn107.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn108
            // 
            this.DataGridViewTextBoxColumn108.DataPropertyName = "PBillDiscPer";
            this.DataGridViewTextBoxColumn108.HeaderText = "PBillDiscPer";
            this.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108";
            this.DataGridViewTextBoxColumn108.ReadOnly = true;
            // 
            // UserAcc2BindingSource
            // 
            this.UserAcc2BindingSource.DataMember = "UserAcc2";
            this.UserAcc2BindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // UserAcc2DataGridView
            // 
            this.UserAcc2DataGridView.AllowUserToAddRows = false;
            this.UserAcc2DataGridView.AllowUserToDeleteRows = false;
            this.UserAcc2DataGridView.AutoGenerateColumns = false;
            this.UserAcc2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.UserAcc2DataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn111});
            this.UserAcc2DataGridView.DataSource = this.UserAcc2BindingSource;
            this.UserAcc2DataGridView.Location = new System.Drawing.Point(451, 342);
            this.UserAcc2DataGridView.Name = "UserAcc2DataGridView";
            this.UserAcc2DataGridView.ReadOnly = true;
            this.UserAcc2DataGridView.Size = new System.Drawing.Size(183, 220);
            this.UserAcc2DataGridView.TabIndex = 0;
            // 
            // DataGridViewTextBoxColumn111
            // 
            this.DataGridViewTextBoxColumn111.DataPropertyName = "UserName";
            this.DataGridViewTextBoxColumn111.HeaderText = "UserName";
            this.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111";
            this.DataGridViewTextBoxColumn111.ReadOnly = true;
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
            // VoucherNameTextBox1
            // 
            this.VoucherNameTextBox1.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherNamesTBLBindingSource, "VoucherName", true));
            this.VoucherNameTextBox1.Location = new System.Drawing.Point(882, 278);
            this.VoucherNameTextBox1.Name = "VoucherNameTextBox1";
            this.VoucherNameTextBox1.Size = new System.Drawing.Size(100, 20);
            this.VoucherNameTextBox1.TabIndex = 1;
            // 
            // VcTypeTextBox
            // 
            this.VcTypeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherNamesTBLBindingSource, "VcType", true));
            this.VcTypeTextBox.Location = new System.Drawing.Point(882, 304);
            this.VcTypeTextBox.Name = "VcTypeTextBox";
            this.VcTypeTextBox.Size = new System.Drawing.Size(100, 20);
            this.VcTypeTextBox.TabIndex = 3;
            // 
            // pernewtxt
            // 
            this.pernewtxt.Location = new System.Drawing.Point(98, 157);
            this.pernewtxt.Name = "pernewtxt";
            this.pernewtxt.Size = new System.Drawing.Size(100, 20);
            this.pernewtxt.TabIndex = 456;
            // 
            // VoucherTypeVCTextBox
            // 
            this.VoucherTypeVCTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VoucherNamesTBLBindingSource, "VoucherTypeVC", true));
            this.VoucherTypeVCTextBox.Location = new System.Drawing.Point(882, 330);
            this.VoucherTypeVCTextBox.Name = "VoucherTypeVCTextBox";
            this.VoucherTypeVCTextBox.Size = new System.Drawing.Size(100, 20);
            this.VoucherTypeVCTextBox.TabIndex = 1;
            // 
            // AdditionalVouchers
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(407, 134);
            this.Controls.Add(VoucherTypeVCLabel);
            this.Controls.Add(this.VoucherTypeVCTextBox);
            this.Controls.Add(this.pernewtxt);
            this.Controls.Add(VcTypeLabel);
            this.Controls.Add(this.VcTypeTextBox);
            this.Controls.Add(VoucherNameLabel1);
            this.Controls.Add(this.VoucherNameTextBox1);
            this.Controls.Add(this.UserAcc2DataGridView);
            this.Controls.Add(this.UsrPrmissDataGridView);
            this.Controls.Add(VoucherNameLabel);
            this.Controls.Add(this.VoucherNameTextBox);
            this.Controls.Add(this.BranchHeadTblDataGridView);
            this.Controls.Add(this.VoucherSettingTBLDataGridView);
            this.Controls.Add(this.Button8);
            this.Controls.Add(this.Button7);
            this.Controls.Add(this.VoucherTypeCombo);
            this.Controls.Add(this.SaveBtn2);
            this.Controls.Add(this.VoucherName);
            this.Controls.Add(this.Button4);
            this.Controls.Add(this.MoveLbl);
            this.Controls.Add(this.VoucherSettingTBLBindingNavigator);
            this.Controls.Add(this.ShapeContainer1);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            this.Name = "AdditionalVouchers";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "AdditionalVouchers";
            ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.VoucherSettingTBLBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.VoucherSettingTBLBindingNavigator)).EndInit();
            this.VoucherSettingTBLBindingNavigator.ResumeLayout(false);
            this.VoucherSettingTBLBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.VoucherSettingTBLDataGridView)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BranchHeadTblBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BranchHeadTblDataGridView)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.UsrPrmissBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.UsrPrmissDataGridView)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.UserAcc2BindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.UserAcc2DataGridView)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.VoucherNamesTBLBindingSource)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
    }
}
