/*
 * Builds the statements form, binding its grids and combo boxes to dataset tables through binding
 * sources.
 */
using System;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class PandL : System.Windows.Forms.Form
    {
        /// <summary>
        /// Layout stays suspended until every control is configured, then resumes once at the end.
        /// </summary>
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle4 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle5 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle6 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle7 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle8 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle9 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle10 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle27 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle28 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle30 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle31 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle33 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle34 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle36 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle37 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle38 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle39 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle40 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle41 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle42 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle43 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle44 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle45 = new System.Windows.Forms.DataGridViewCellStyle();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(PandL));
            System.Windows.Forms.Label ClossingStockAmountLabel;
            System.Windows.Forms.Label OpeningStockAmountLabel;
            System.Windows.Forms.Label Label9;
            System.Windows.Forms.Label Label8;
            System.Windows.Forms.Label Label7;
            System.Windows.Forms.Label Label6;
            System.Windows.Forms.Label Label5;
            System.Windows.Forms.Label Label4;
            System.Windows.Forms.Label Label3;
            System.Windows.Forms.Label Label2;
            System.Windows.Forms.Label Label1;
            System.Windows.Forms.Label Label17;
            System.Windows.Forms.Label Label16;
            System.Windows.Forms.Label Label15;
            System.Windows.Forms.Label Label14;
            System.Windows.Forms.Label Label13;
            System.Windows.Forms.Label Label12;
            System.Windows.Forms.Label Label11;
            System.Windows.Forms.Label Label10;
            System.Windows.Forms.Label Label21;
            System.Windows.Forms.Label Label20;
            System.Windows.Forms.Label Label19;
            System.Windows.Forms.Label Label18;
            System.Windows.Forms.Label Label24;
            System.Windows.Forms.Label Label25;
            System.Windows.Forms.Label Label23;
            System.Windows.Forms.Label Label22;
            System.Windows.Forms.Label Label27;
            System.Windows.Forms.Label Label26;
            System.Windows.Forms.Label linetotalasset;
            TableLayoutPanel1 = new System.Windows.Forms.TableLayoutPanel();
            Panel8 = new System.Windows.Forms.Panel();
            GroupBox1 = new System.Windows.Forms.GroupBox();
            StockValuePic = new System.Windows.Forms.Button();
            closingout = new System.Windows.Forms.Button();
            closingin = new System.Windows.Forms.Button();
            closingload = new System.Windows.Forms.Button();
            ItemHeadTblDataGridView = new System.Windows.Forms.DataGridView();
            ItemName = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemCode = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemBarcode = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemAvailableQty = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn25 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn26 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn27 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemCategory = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemManufacturer = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemRack = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemStockValue = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemReOrderLevel = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ReOrderCalc = new System.Windows.Forms.DataGridViewTextBoxColumn();
            StockIN = new System.Windows.Forms.DataGridViewTextBoxColumn();
            StockOUT = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemTAXClass = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemMode = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            DordaFenDBDataSet = new DordaFenDBDataSet();
            openingout = new System.Windows.Forms.Button();
            openingin = new System.Windows.Forms.Button();
            openingstkbtn = new System.Windows.Forms.Button();
            OldDate = new System.Windows.Forms.DateTimePicker();
            OpeningstkLastDate = new System.Windows.Forms.DateTimePicker();
            ClosingStk = new System.Windows.Forms.TextBox();
            OpeningStk = new System.Windows.Forms.TextBox();
            Panel1 = new System.Windows.Forms.Panel();
            BDTotal = new System.Windows.Forms.TextBox();
            BALTotAsset = new System.Windows.Forms.TextBox();
            BALTotalLiability = new System.Windows.Forms.TextBox();
            CapitalBtn = new System.Windows.Forms.Button();
            BSProfit = new System.Windows.Forms.Button();
            BSAssets = new System.Windows.Forms.Button();
            lieblinetot = new System.Windows.Forms.TextBox();
            LedgerHeadTblDataGridView = new System.Windows.Forms.DataGridView();
            LedgerUnder = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedLedgerType = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn12 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            TotalDebit = new System.Windows.Forms.DataGridViewTextBoxColumn();
            TotalCredit = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedStatementBalance = new System.Windows.Forms.DataGridViewTextBoxColumn();
            PreviousPeriodDR = new System.Windows.Forms.DataGridViewTextBoxColumn();
            PreviousPeriodCR = new System.Windows.Forms.DataGridViewTextBoxColumn();
            PreviousPeriodTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
            LedgerHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            totaltemptxt = new System.Windows.Forms.TextBox();
            tempans2 = new System.Windows.Forms.TextBox();
            TotalLiabilityTxt = new System.Windows.Forms.TextBox();
            CurrentLiabilityTxt = new System.Windows.Forms.TextBox();
            OpenignLiabilityTxt = new System.Windows.Forms.TextBox();
            BSLiabilities = new System.Windows.Forms.Button();
            Button1 = new System.Windows.Forms.Button();
            OpeningDt = new System.Windows.Forms.DateTimePicker();
            Button3 = new System.Windows.Forms.Button();
            OneDayBefore = new System.Windows.Forms.DateTimePicker();
            bal2 = new System.Windows.Forms.TextBox();
            cr2 = new System.Windows.Forms.TextBox();
            dr2 = new System.Windows.Forms.TextBox();
            TotalIndirectExt = new System.Windows.Forms.TextBox();
            IndirectExt = new System.Windows.Forms.Button();
            IndirectIncomeTxt = new System.Windows.Forms.TextBox();
            IndirectIncomeBtn = new System.Windows.Forms.Button();
            baltoal = new System.Windows.Forms.TextBox();
            crtotal = new System.Windows.Forms.TextBox();
            drtotal = new System.Windows.Forms.TextBox();
            tempanstxtt = new System.Windows.Forms.TextBox();
            TotalDirectExp = new System.Windows.Forms.TextBox();
            directexpcalc = new System.Windows.Forms.Button();
            AccountGroupHeadDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn8 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn9 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            AccountGroupHeadBindingSource = new System.Windows.Forms.BindingSource(components);
            DirectIncomeBtn = new System.Windows.Forms.Button();
            DirectIncomeTxt = new System.Windows.Forms.TextBox();
            NetPurchaseTxt = new System.Windows.Forms.TextBox();
            purchaseRtnTxt = new System.Windows.Forms.TextBox();
            PurchaseTxt = new System.Windows.Forms.TextBox();
            SalesBtn = new System.Windows.Forms.Button();
            TextBox1 = new System.Windows.Forms.TextBox();
            SalesRtnTxt = new System.Windows.Forms.TextBox();
            SalesTxt = new System.Windows.Forms.TextBox();
            AddOpeningStock = new System.Windows.Forms.Button();
            ClossingStockAmountTextBox = new System.Windows.Forms.TextBox();
            PhysicalInventoryRegisterBindingSource = new System.Windows.Forms.BindingSource(components);
            OpeningStockAmountTextBox = new System.Windows.Forms.TextBox();
            CalculateBtn = new System.Windows.Forms.Button();
            CrBtn = new System.Windows.Forms.Button();
            Drbtn = new System.Windows.Forms.Button();
            OPeningStockTxt = new System.Windows.Forms.TextBox();
            ClossingStockTxt = new System.Windows.Forms.TextBox();
            Panel4 = new System.Windows.Forms.Panel();
            RadioButton4 = new System.Windows.Forms.RadioButton();
            RadioButton3 = new System.Windows.Forms.RadioButton();
            RadioButton2 = new System.Windows.Forms.RadioButton();
            RadioButton1 = new System.Windows.Forms.RadioButton();
            LinkLabel1 = new System.Windows.Forms.LinkLabel();
            StockValueCmb = new System.Windows.Forms.ComboBox();
            AllCheck = new System.Windows.Forms.CheckBox();
            Button2 = new System.Windows.Forms.Button();
            BranchCombo = new System.Windows.Forms.ComboBox();
            BranchHeadTblBindingSource = new System.Windows.Forms.BindingSource(components);
            ShowBttnn = new System.Windows.Forms.Button();
            Button9 = new System.Windows.Forms.Button();
            StartDate = new System.Windows.Forms.DateTimePicker();
            Button8 = new System.Windows.Forms.Button();
            EndDate = new System.Windows.Forms.DateTimePicker();
            CheckBox1 = new System.Windows.Forms.CheckBox();
            BranchHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
            LedgerHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter();
            TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            PhysicalInventoryRegisterTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.PhysicalInventoryRegisterTableAdapter();
            TradingAccountBindingSource = new System.Windows.Forms.BindingSource(components);
            TradingAccountTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.TradingAccountTableAdapter();
            AccountGroupHeadTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.AccountGroupHeadTableAdapter();
            PandLAccountBindingSource = new System.Windows.Forms.BindingSource(components);
            PandLAccountTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.PandLAccountTableAdapter();
            BalanceSheetLiabilitiesBindingSource = new System.Windows.Forms.BindingSource(components);
            BalanceSheetLiabilitiesTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.BalanceSheetLiabilitiesTableAdapter();
            BalanceSheetAssetsBindingSource = new System.Windows.Forms.BindingSource(components);
            BalanceSheetAssetsTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.BalanceSheetAssetsTableAdapter();
            TabControl1 = new System.Windows.Forms.TabControl();
            TabPage1 = new System.Windows.Forms.TabPage();
            TradingAccountDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn6 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn7 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            TabPage2 = new System.Windows.Forms.TabPage();
            PandLAccountDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn10 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn11 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn13 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn14 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn15 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn16 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            TabPage3 = new System.Windows.Forms.TabPage();
            TableLayoutPanel2 = new System.Windows.Forms.TableLayoutPanel();
            BalanceSheetLiabilitiesDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn17 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn18 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn19 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn20 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            BLNetTotalLi = new System.Windows.Forms.DataGridViewTextBoxColumn();
            BalanceSheetAssetsDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn21 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn22 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn23 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn24 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            BLNetTotalAs = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ItemHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter();
            Panel2 = new System.Windows.Forms.Panel();
            Panel9 = new System.Windows.Forms.Panel();
            Panel10 = new System.Windows.Forms.Panel();
            Button4 = new System.Windows.Forms.Button();
            CloseBtn = new System.Windows.Forms.Button();
            Panel5 = new System.Windows.Forms.Panel();
            HedderLabel = new System.Windows.Forms.Label();
            Panel12 = new System.Windows.Forms.Panel();
            Panel3 = new System.Windows.Forms.Panel();
            PictureBox1 = new System.Windows.Forms.PictureBox();
            ClossingStockAmountLabel = new System.Windows.Forms.Label();
            OpeningStockAmountLabel = new System.Windows.Forms.Label();
            Label9 = new System.Windows.Forms.Label();
            Label8 = new System.Windows.Forms.Label();
            Label7 = new System.Windows.Forms.Label();
            Label6 = new System.Windows.Forms.Label();
            Label5 = new System.Windows.Forms.Label();
            Label4 = new System.Windows.Forms.Label();
            Label3 = new System.Windows.Forms.Label();
            Label2 = new System.Windows.Forms.Label();
            Label1 = new System.Windows.Forms.Label();
            Label17 = new System.Windows.Forms.Label();
            Label16 = new System.Windows.Forms.Label();
            Label15 = new System.Windows.Forms.Label();
            Label14 = new System.Windows.Forms.Label();
            Label13 = new System.Windows.Forms.Label();
            Label12 = new System.Windows.Forms.Label();
            Label11 = new System.Windows.Forms.Label();
            Label10 = new System.Windows.Forms.Label();
            Label21 = new System.Windows.Forms.Label();
            Label20 = new System.Windows.Forms.Label();
            Label19 = new System.Windows.Forms.Label();
            Label18 = new System.Windows.Forms.Label();
            Label24 = new System.Windows.Forms.Label();
            Label25 = new System.Windows.Forms.Label();
            Label23 = new System.Windows.Forms.Label();
            Label22 = new System.Windows.Forms.Label();
            Label27 = new System.Windows.Forms.Label();
            Label26 = new System.Windows.Forms.Label();
            linetotalasset = new System.Windows.Forms.Label();
            TableLayoutPanel1.SuspendLayout();
            Panel8.SuspendLayout();
            GroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).BeginInit();
            Panel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)AccountGroupHeadDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)AccountGroupHeadBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)PhysicalInventoryRegisterBindingSource).BeginInit();
            Panel4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TradingAccountBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)PandLAccountBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)BalanceSheetLiabilitiesBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)BalanceSheetAssetsBindingSource).BeginInit();
            TabControl1.SuspendLayout();
            TabPage1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TradingAccountDataGridView).BeginInit();
            TabPage2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)PandLAccountDataGridView).BeginInit();
            TabPage3.SuspendLayout();
            TableLayoutPanel2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)BalanceSheetLiabilitiesDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)BalanceSheetAssetsDataGridView).BeginInit();
            Panel2.SuspendLayout();
            Panel9.SuspendLayout();
            Panel10.SuspendLayout();
            Panel5.SuspendLayout();
            Panel3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox1).BeginInit();
            SuspendLayout();
            Label23.AutoSize = true;
            Label23.Location = new System.Drawing.Point(160, 541);
            Label23.Name = "Label23";
            Label23.Size = new System.Drawing.Size(60, 13);
            Label23.TabIndex = 558;
            Label23.Text = "TotalBSVal";
            Label24.AutoSize = true;
            Label24.Location = new System.Drawing.Point(153, 517);
            Label24.Name = "Label24";
            Label24.Size = new System.Drawing.Size(80, 13);
            Label24.TabIndex = 556;
            Label24.Text = "BAL TotalAsset";
            Label25.AutoSize = true;
            Label25.Location = new System.Drawing.Point(147, 492);
            Label25.Name = "Label25";
            Label25.Size = new System.Drawing.Size(74, 13);
            Label25.TabIndex = 554;
            Label25.Text = "BAL TotalLiab";
            linetotalasset.AutoSize = true;
            linetotalasset.Location = new System.Drawing.Point(574, 241);
            linetotalasset.Name = "linetotalasset";
            linetotalasset.Size = new System.Drawing.Size(71, 13);
            linetotalasset.TabIndex = 549;
            linetotalasset.Text = "line tot liability";
            Label22.AutoSize = true;
            Label22.Location = new System.Drawing.Point(589, 214);
            Label22.Name = "Label22";
            Label22.Size = new System.Drawing.Size(50, 13);
            Label22.TabIndex = 547;
            Label22.Text = "totaltemp";
            Label21.AutoSize = true;
            Label21.Location = new System.Drawing.Point(589, 188);
            Label21.Name = "Label21";
            Label21.Size = new System.Drawing.Size(53, 13);
            Label21.TabIndex = 545;
            Label21.Text = "tempans2";
            Label18.AutoSize = true;
            Label18.Location = new System.Drawing.Point(403, 260);
            Label18.Name = "Label18";
            Label18.Size = new System.Drawing.Size(68, 13);
            Label18.TabIndex = 543;
            Label18.Text = "Total Liability";
            Label19.AutoSize = true;
            Label19.Location = new System.Drawing.Point(396, 236);
            Label19.Name = "Label19";
            Label19.Size = new System.Drawing.Size(75, 13);
            Label19.TabIndex = 541;
            Label19.Text = "CurrentLiability";
            Label20.AutoSize = true;
            Label20.Location = new System.Drawing.Point(390, 211);
            Label20.Name = "Label20";
            Label20.Size = new System.Drawing.Size(81, 13);
            Label20.TabIndex = 539;
            Label20.Text = "OpeningLiability";
            Label15.AutoSize = true;
            Label15.Location = new System.Drawing.Point(802, 260);
            Label15.Name = "Label15";
            Label15.Size = new System.Drawing.Size(21, 13);
            Label15.TabIndex = 532;
            Label15.Text = "bal";
            Label16.AutoSize = true;
            Label16.Location = new System.Drawing.Point(802, 238);
            Label16.Name = "Label16";
            Label16.Size = new System.Drawing.Size(16, 13);
            Label16.TabIndex = 530;
            Label16.Text = "cr";
            Label17.AutoSize = true;
            Label17.Location = new System.Drawing.Point(802, 208);
            Label17.Name = "Label17";
            Label17.Size = new System.Drawing.Size(16, 13);
            Label17.TabIndex = 528;
            Label17.Text = "dr";
            Label14.AutoSize = true;
            Label14.Location = new System.Drawing.Point(780, 182);
            Label14.Name = "Label14";
            Label14.Size = new System.Drawing.Size(77, 13);
            Label14.TabIndex = 526;
            Label14.Text = "IndirectIncome";
            Label13.AutoSize = true;
            Label13.Location = new System.Drawing.Point(780, 151);
            Label13.Name = "Label13";
            Label13.Size = new System.Drawing.Size(77, 13);
            Label13.TabIndex = 523;
            Label13.Text = "IndirectIncome";
            Label10.AutoSize = true;
            Label10.Location = new System.Drawing.Point(830, 65);
            Label10.Name = "Label10";
            Label10.Size = new System.Drawing.Size(21, 13);
            Label10.TabIndex = 520;
            Label10.Text = "bal";
            Label11.AutoSize = true;
            Label11.Location = new System.Drawing.Point(830, 43);
            Label11.Name = "Label11";
            Label11.Size = new System.Drawing.Size(16, 13);
            Label11.TabIndex = 518;
            Label11.Text = "cr";
            Label12.AutoSize = true;
            Label12.Location = new System.Drawing.Point(830, 13);
            Label12.Name = "Label12";
            Label12.Size = new System.Drawing.Size(16, 13);
            Label12.TabIndex = 516;
            Label12.Text = "dr";
            Label9.AutoSize = true;
            Label9.Location = new System.Drawing.Point(589, 162);
            Label9.Name = "Label9";
            Label9.Size = new System.Drawing.Size(47, 13);
            Label9.TabIndex = 514;
            Label9.Text = "tempans";
            Label8.AutoSize = true;
            Label8.Location = new System.Drawing.Point(635, 39);
            Label8.Name = "Label8";
            Label8.Size = new System.Drawing.Size(56, 13);
            Label8.TabIndex = 512;
            Label8.Text = "Direct Exp";
            Label7.AutoSize = true;
            Label7.Location = new System.Drawing.Point(616, 14);
            Label7.Name = "Label7";
            Label7.Size = new System.Drawing.Size(75, 13);
            Label7.TabIndex = 508;
            Label7.Text = "DirectIncomes";
            Label6.AutoSize = true;
            Label6.Location = new System.Drawing.Point(454, 13);
            Label6.Name = "Label6";
            Label6.Size = new System.Drawing.Size(52, 13);
            Label6.TabIndex = 502;
            Label6.Text = "Purchase";
            Label5.AutoSize = true;
            Label5.Location = new System.Drawing.Point(454, 39);
            Label5.Name = "Label5";
            Label5.Size = new System.Drawing.Size(38, 13);
            Label5.TabIndex = 504;
            Label5.Text = "Pur rtn";
            Label4.AutoSize = true;
            Label4.Location = new System.Drawing.Point(434, 66);
            Label4.Name = "Label4";
            Label4.Size = new System.Drawing.Size(72, 13);
            Label4.TabIndex = 506;
            Label4.Text = "Net Purchase";
            Label3.AutoSize = true;
            Label3.Location = new System.Drawing.Point(264, 66);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(50, 13);
            Label3.TabIndex = 499;
            Label3.Text = "NetSales";
            Label2.AutoSize = true;
            Label2.Location = new System.Drawing.Point(264, 39);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(50, 13);
            Label2.TabIndex = 497;
            Label2.Text = "SalesRtn";
            Label1.AutoSize = true;
            Label1.Location = new System.Drawing.Point(281, 13);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(33, 13);
            Label1.TabIndex = 495;
            Label1.Text = "Sales";
            ClossingStockAmountLabel.AutoSize = true;
            ClossingStockAmountLabel.Location = new System.Drawing.Point(4, 40);
            ClossingStockAmountLabel.Name = "ClossingStockAmountLabel";
            ClossingStockAmountLabel.Size = new System.Drawing.Size(119, 13);
            ClossingStockAmountLabel.TabIndex = 491;
            ClossingStockAmountLabel.Text = "Clossing Stock Amount:";
            OpeningStockAmountLabel.AutoSize = true;
            OpeningStockAmountLabel.Location = new System.Drawing.Point(3, 17);
            OpeningStockAmountLabel.Name = "OpeningStockAmountLabel";
            OpeningStockAmountLabel.Size = new System.Drawing.Size(120, 13);
            OpeningStockAmountLabel.TabIndex = 490;
            OpeningStockAmountLabel.Text = "Opening Stock Amount:";
            Label26.AutoSize = true;
            Label26.Location = new System.Drawing.Point(114, 125);
            Label26.Name = "Label26";
            Label26.Size = new System.Drawing.Size(119, 13);
            Label26.TabIndex = 531;
            Label26.Text = "Clossing Stock Amount:";
            Label27.AutoSize = true;
            Label27.Location = new System.Drawing.Point(113, 102);
            Label27.Name = "Label27";
            Label27.Size = new System.Drawing.Size(120, 13);
            Label27.TabIndex = 530;
            Label27.Text = "Opening Stock Amount:";
            TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ActiveBorder;
            TableLayoutPanel1.ColumnCount = 1;
            TableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0F));
            TableLayoutPanel1.Controls.Add(Panel8, 0, 0);
            TableLayoutPanel1.Controls.Add(Panel4, 0, 1);
            TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left;
            TableLayoutPanel1.Location = new System.Drawing.Point(0, 0);
            TableLayoutPanel1.Name = "TableLayoutPanel1";
            TableLayoutPanel1.RowCount = 3;
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 22.27205F));
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 41.10613F));
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 36.7713F));
            TableLayoutPanel1.Size = new System.Drawing.Size(273, 669);
            TableLayoutPanel1.TabIndex = 486;
            // 
            // Panel8
            // 
            Panel8.Controls.Add(GroupBox1);
            Panel8.Controls.Add(Panel1);
            Panel8.Controls.Add(OPeningStockTxt);
            Panel8.Controls.Add(Label26);
            Panel8.Controls.Add(ClossingStockTxt);
            Panel8.Controls.Add(Label27);
            Panel8.Location = new System.Drawing.Point(3, 3);
            Panel8.Name = "Panel8";
            Panel8.Size = new System.Drawing.Size(40, 28);
            Panel8.TabIndex = 532;
            // 
            // GroupBox1
            // 
            GroupBox1.Controls.Add(StockValuePic);
            GroupBox1.Controls.Add(closingout);
            GroupBox1.Controls.Add(closingin);
            GroupBox1.Controls.Add(closingload);
            GroupBox1.Controls.Add(ItemHeadTblDataGridView);
            GroupBox1.Controls.Add(openingout);
            GroupBox1.Controls.Add(openingin);
            GroupBox1.Controls.Add(openingstkbtn);
            GroupBox1.Controls.Add(OldDate);
            GroupBox1.Controls.Add(OpeningstkLastDate);
            GroupBox1.Controls.Add(ClosingStk);
            GroupBox1.Controls.Add(OpeningStk);
            GroupBox1.Location = new System.Drawing.Point(79, 159);
            GroupBox1.Name = "GroupBox1";
            GroupBox1.Size = new System.Drawing.Size(90, 17);
            GroupBox1.TabIndex = 526;
            GroupBox1.TabStop = false;
            GroupBox1.Text = "StockValue";
            // 
            // StockValuePic
            // 
            StockValuePic.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            StockValuePic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            StockValuePic.FlatAppearance.BorderColor = System.Drawing.Color.White;
            StockValuePic.FlatAppearance.BorderSize = 0;
            StockValuePic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            StockValuePic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            StockValuePic.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            StockValuePic.Font = new System.Drawing.Font("Arial", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            StockValuePic.ForeColor = System.Drawing.Color.White;
            StockValuePic.Location = new System.Drawing.Point(447, 44);
            StockValuePic.Name = "StockValuePic";
            StockValuePic.Size = new System.Drawing.Size(131, 35);
            StockValuePic.TabIndex = 526;
            StockValuePic.Text = "StockPic";
            StockValuePic.UseVisualStyleBackColor = false;
            // 
            // closingout
            // 
            closingout.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            closingout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            closingout.FlatAppearance.BorderColor = System.Drawing.Color.White;
            closingout.FlatAppearance.BorderSize = 0;
            closingout.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            closingout.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            closingout.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            closingout.Font = new System.Drawing.Font("Arial", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            closingout.ForeColor = System.Drawing.Color.White;
            closingout.Location = new System.Drawing.Point(362, 144);
            closingout.Name = "closingout";
            closingout.Size = new System.Drawing.Size(83, 28);
            closingout.TabIndex = 500;
            closingout.Text = "Out";
            closingout.UseVisualStyleBackColor = false;
            // 
            // closingin
            // 
            closingin.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            closingin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            closingin.FlatAppearance.BorderColor = System.Drawing.Color.White;
            closingin.FlatAppearance.BorderSize = 0;
            closingin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            closingin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            closingin.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            closingin.Font = new System.Drawing.Font("Arial", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            closingin.ForeColor = System.Drawing.Color.White;
            closingin.Location = new System.Drawing.Point(273, 144);
            closingin.Name = "closingin";
            closingin.Size = new System.Drawing.Size(83, 28);
            closingin.TabIndex = 499;
            closingin.Text = "in";
            closingin.UseVisualStyleBackColor = false;
            // 
            // closingload
            // 
            closingload.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            closingload.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            closingload.FlatAppearance.BorderColor = System.Drawing.Color.White;
            closingload.FlatAppearance.BorderSize = 0;
            closingload.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            closingload.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            closingload.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            closingload.Font = new System.Drawing.Font("Arial", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            closingload.ForeColor = System.Drawing.Color.White;
            closingload.Location = new System.Drawing.Point(273, 178);
            closingload.Name = "closingload";
            closingload.Size = new System.Drawing.Size(172, 35);
            closingload.TabIndex = 498;
            closingload.Text = "Load Report";
            closingload.UseVisualStyleBackColor = false;
            // 
            // ItemHeadTblDataGridView
            // 
            ItemHeadTblDataGridView.AllowUserToAddRows = false;
            ItemHeadTblDataGridView.AllowUserToDeleteRows = false;
            ItemHeadTblDataGridView.AutoGenerateColumns = false;
            ItemHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
            ItemHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            ItemHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
            ItemHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
            ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            ItemHeadTblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { ItemName, ItemCode, ItemBarcode, ItemAvailableQty, DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn25, DataGridViewTextBoxColumn26, DataGridViewTextBoxColumn27, ItemCategory, ItemManufacturer, ItemRack, ItemStockValue, ItemReOrderLevel, ReOrderCalc, StockIN, StockOUT, ItemTAXClass, ItemMode });
            ItemHeadTblDataGridView.DataSource = ItemHeadTblBindingSource;
            DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control;
            DataGridViewCellStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise;
            DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black;
            DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            ItemHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle1;
            ItemHeadTblDataGridView.Location = new System.Drawing.Point(71, 223);
            ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView";
            ItemHeadTblDataGridView.ReadOnly = true;
            ItemHeadTblDataGridView.RowHeadersVisible = false;
            ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            ItemHeadTblDataGridView.Size = new System.Drawing.Size(449, 169);
            ItemHeadTblDataGridView.TabIndex = 497;
            // 
            // ItemName
            // 
            ItemName.DataPropertyName = "ItemName";
            ItemName.HeaderText = "ItemName";
            ItemName.Name = "ItemName";
            ItemName.ReadOnly = true;
            ItemName.Width = 120;
            // 
            // ItemCode
            // 
            ItemCode.DataPropertyName = "ItemCode";
            ItemCode.HeaderText = "ItemCode";
            ItemCode.Name = "ItemCode";
            ItemCode.ReadOnly = true;
            // 
            // ItemBarcode
            // 
            ItemBarcode.DataPropertyName = "ItemBarcode";
            ItemBarcode.HeaderText = "ItemBarcode";
            ItemBarcode.Name = "ItemBarcode";
            ItemBarcode.ReadOnly = true;
            ItemBarcode.Width = 80;
            // 
            // ItemAvailableQty
            // 
            ItemAvailableQty.DataPropertyName = "ItemAvailableQty";
            DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
            ItemAvailableQty.DefaultCellStyle = DataGridViewCellStyle2;
            ItemAvailableQty.HeaderText = "Qty";
            ItemAvailableQty.Name = "ItemAvailableQty";
            ItemAvailableQty.ReadOnly = true;
            ItemAvailableQty.Width = 70;
            // 
            // DataGridViewTextBoxColumn1
            // 
            DataGridViewTextBoxColumn1.DataPropertyName = "ItemUnit";
            DataGridViewTextBoxColumn1.HeaderText = "Unit";
            DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            DataGridViewTextBoxColumn1.ReadOnly = true;
            DataGridViewTextBoxColumn1.Width = 70;
            // 
            // DataGridViewTextBoxColumn25
            // 
            DataGridViewTextBoxColumn25.DataPropertyName = "ItemCostRate";
            DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle3.Format = "N2";
            DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle3;
            DataGridViewTextBoxColumn25.HeaderText = "Cost Rate";
            DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            DataGridViewTextBoxColumn25.ReadOnly = true;
            DataGridViewTextBoxColumn25.Width = 70;
            // 
            // DataGridViewTextBoxColumn26
            // 
            DataGridViewTextBoxColumn26.DataPropertyName = "ItemSaleRate";
            DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle4.Format = "N2";
            DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle4;
            DataGridViewTextBoxColumn26.HeaderText = "Sale Rate";
            DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            DataGridViewTextBoxColumn26.ReadOnly = true;
            DataGridViewTextBoxColumn26.Width = 70;
            // 
            // DataGridViewTextBoxColumn27
            // 
            DataGridViewTextBoxColumn27.DataPropertyName = "ItemWholesaleRate";
            DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle5.Format = "N2";
            DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle5;
            DataGridViewTextBoxColumn27.HeaderText = "Wh Rate";
            DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            DataGridViewTextBoxColumn27.ReadOnly = true;
            DataGridViewTextBoxColumn27.Width = 70;
            // 
            // ItemCategory
            // 
            ItemCategory.DataPropertyName = "ItemCategory";
            ItemCategory.HeaderText = "Category";
            ItemCategory.Name = "ItemCategory";
            ItemCategory.ReadOnly = true;
            ItemCategory.Width = 80;
            // 
            // ItemManufacturer
            // 
            ItemManufacturer.DataPropertyName = "ItemManufacturer";
            ItemManufacturer.HeaderText = "Manufacturer";
            ItemManufacturer.Name = "ItemManufacturer";
            ItemManufacturer.ReadOnly = true;
            ItemManufacturer.Width = 80;
            // 
            // ItemRack
            // 
            ItemRack.DataPropertyName = "ItemRack";
            ItemRack.HeaderText = "Rack";
            ItemRack.Name = "ItemRack";
            ItemRack.ReadOnly = true;
            ItemRack.Width = 60;
            // 
            // ItemStockValue
            // 
            ItemStockValue.DataPropertyName = "ItemStockValue";
            DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle6.Format = "N2";
            ItemStockValue.DefaultCellStyle = DataGridViewCellStyle6;
            ItemStockValue.HeaderText = "Stock Value";
            ItemStockValue.Name = "ItemStockValue";
            ItemStockValue.ReadOnly = true;
            ItemStockValue.Width = 80;
            // 
            // ItemReOrderLevel
            // 
            ItemReOrderLevel.DataPropertyName = "ItemReOrderLevel";
            DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle7.Format = "N2";
            DataGridViewCellStyle7.NullValue = null;
            ItemReOrderLevel.DefaultCellStyle = DataGridViewCellStyle7;
            ItemReOrderLevel.HeaderText = "Re Order Level";
            ItemReOrderLevel.Name = "ItemReOrderLevel";
            ItemReOrderLevel.ReadOnly = true;
            // 
            // ReOrderCalc
            // 
            ReOrderCalc.DataPropertyName = "ReOrderCalc";
            DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            ReOrderCalc.DefaultCellStyle = DataGridViewCellStyle8;
            ReOrderCalc.HeaderText = "ReOrderCalc";
            ReOrderCalc.Name = "ReOrderCalc";
            ReOrderCalc.ReadOnly = true;
            ReOrderCalc.Visible = false;
            // 
            // StockIN
            // 
            StockIN.DataPropertyName = "StockIN";
            StockIN.HeaderText = "StockIN";
            StockIN.Name = "StockIN";
            StockIN.ReadOnly = true;
            StockIN.Visible = false;
            // 
            // StockOUT
            // 
            StockOUT.DataPropertyName = "StockOUT";
            StockOUT.HeaderText = "StockOUT";
            StockOUT.Name = "StockOUT";
            StockOUT.ReadOnly = true;
            StockOUT.Visible = false;
            // 
            // ItemTAXClass
            // 
            ItemTAXClass.DataPropertyName = "ItemTAXClass";
            ItemTAXClass.HeaderText = "TaxClass / HSN";
            ItemTAXClass.Name = "ItemTAXClass";
            ItemTAXClass.ReadOnly = true;
            // 
            // ItemMode
            // 
            ItemMode.DataPropertyName = "ItemMode";
            ItemMode.HeaderText = "Mode";
            ItemMode.Name = "ItemMode";
            ItemMode.ReadOnly = true;
            // 
            // ItemHeadTblBindingSource
            // 
            ItemHeadTblBindingSource.DataMember = "ItemHeadTbl";
            ItemHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // DordaFenDBDataSet
            // 
            DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // openingout
            // 
            openingout.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            openingout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            openingout.FlatAppearance.BorderColor = System.Drawing.Color.White;
            openingout.FlatAppearance.BorderSize = 0;
            openingout.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            openingout.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            openingout.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            openingout.Font = new System.Drawing.Font("Arial", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            openingout.ForeColor = System.Drawing.Color.White;
            openingout.Location = new System.Drawing.Point(160, 144);
            openingout.Name = "openingout";
            openingout.Size = new System.Drawing.Size(83, 28);
            openingout.TabIndex = 496;
            openingout.Text = "Out";
            openingout.UseVisualStyleBackColor = false;
            // 
            // openingin
            // 
            openingin.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            openingin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            openingin.FlatAppearance.BorderColor = System.Drawing.Color.White;
            openingin.FlatAppearance.BorderSize = 0;
            openingin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            openingin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            openingin.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            openingin.Font = new System.Drawing.Font("Arial", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            openingin.ForeColor = System.Drawing.Color.White;
            openingin.Location = new System.Drawing.Point(71, 144);
            openingin.Name = "openingin";
            openingin.Size = new System.Drawing.Size(83, 28);
            openingin.TabIndex = 495;
            openingin.Text = "in";
            openingin.UseVisualStyleBackColor = false;
            // 
            // openingstkbtn
            // 
            openingstkbtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            openingstkbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            openingstkbtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            openingstkbtn.FlatAppearance.BorderSize = 0;
            openingstkbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            openingstkbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            openingstkbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            openingstkbtn.Font = new System.Drawing.Font("Arial", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            openingstkbtn.ForeColor = System.Drawing.Color.White;
            openingstkbtn.Location = new System.Drawing.Point(71, 178);
            openingstkbtn.Name = "openingstkbtn";
            openingstkbtn.Size = new System.Drawing.Size(172, 35);
            openingstkbtn.TabIndex = 494;
            openingstkbtn.Text = "Load Report";
            openingstkbtn.UseVisualStyleBackColor = false;
            // 
            // OldDate
            // 
            OldDate.Enabled = false;
            OldDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            OldDate.Location = new System.Drawing.Point(71, 74);
            OldDate.Name = "OldDate";
            OldDate.Size = new System.Drawing.Size(94, 20);
            OldDate.TabIndex = 493;
            OldDate.Value = new System.DateTime(1800, 5, 20, 12, 56, 0, 0);
            // 
            // OpeningstkLastDate
            // 
            OpeningstkLastDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            OpeningstkLastDate.Location = new System.Drawing.Point(71, 100);
            OpeningstkLastDate.Name = "OpeningstkLastDate";
            OpeningstkLastDate.Size = new System.Drawing.Size(97, 20);
            OpeningstkLastDate.TabIndex = 492;
            // 
            // ClosingStk
            // 
            ClosingStk.Location = new System.Drawing.Point(71, 48);
            ClosingStk.Name = "ClosingStk";
            ClosingStk.Size = new System.Drawing.Size(100, 20);
            ClosingStk.TabIndex = 491;
            // 
            // OpeningStk
            // 
            OpeningStk.Location = new System.Drawing.Point(71, 22);
            OpeningStk.Name = "OpeningStk";
            OpeningStk.Size = new System.Drawing.Size(100, 20);
            OpeningStk.TabIndex = 490;
            // 
            // Panel1
            // 
            Panel1.AutoScroll = true;
            Panel1.Controls.Add(Label23);
            Panel1.Controls.Add(BDTotal);
            Panel1.Controls.Add(Label24);
            Panel1.Controls.Add(BALTotAsset);
            Panel1.Controls.Add(Label25);
            Panel1.Controls.Add(BALTotalLiability);
            Panel1.Controls.Add(CapitalBtn);
            Panel1.Controls.Add(BSProfit);
            Panel1.Controls.Add(BSAssets);
            Panel1.Controls.Add(linetotalasset);
            Panel1.Controls.Add(lieblinetot);
            Panel1.Controls.Add(LedgerHeadTblDataGridView);
            Panel1.Controls.Add(Label22);
            Panel1.Controls.Add(totaltemptxt);
            Panel1.Controls.Add(Label21);
            Panel1.Controls.Add(tempans2);
            Panel1.Controls.Add(Label18);
            Panel1.Controls.Add(TotalLiabilityTxt);
            Panel1.Controls.Add(Label19);
            Panel1.Controls.Add(CurrentLiabilityTxt);
            Panel1.Controls.Add(Label20);
            Panel1.Controls.Add(OpenignLiabilityTxt);
            Panel1.Controls.Add(BSLiabilities);
            Panel1.Controls.Add(Button1);
            Panel1.Controls.Add(OpeningDt);
            Panel1.Controls.Add(Button3);
            Panel1.Controls.Add(OneDayBefore);
            Panel1.Controls.Add(Label15);
            Panel1.Controls.Add(bal2);
            Panel1.Controls.Add(Label16);
            Panel1.Controls.Add(cr2);
            Panel1.Controls.Add(Label17);
            Panel1.Controls.Add(dr2);
            Panel1.Controls.Add(Label14);
            Panel1.Controls.Add(TotalIndirectExt);
            Panel1.Controls.Add(IndirectExt);
            Panel1.Controls.Add(Label13);
            Panel1.Controls.Add(IndirectIncomeTxt);
            Panel1.Controls.Add(IndirectIncomeBtn);
            Panel1.Controls.Add(Label10);
            Panel1.Controls.Add(baltoal);
            Panel1.Controls.Add(Label11);
            Panel1.Controls.Add(crtotal);
            Panel1.Controls.Add(Label12);
            Panel1.Controls.Add(drtotal);
            Panel1.Controls.Add(Label9);
            Panel1.Controls.Add(tempanstxtt);
            Panel1.Controls.Add(Label8);
            Panel1.Controls.Add(TotalDirectExp);
            Panel1.Controls.Add(directexpcalc);
            Panel1.Controls.Add(AccountGroupHeadDataGridView);
            Panel1.Controls.Add(DirectIncomeBtn);
            Panel1.Controls.Add(Label7);
            Panel1.Controls.Add(DirectIncomeTxt);
            Panel1.Controls.Add(Label4);
            Panel1.Controls.Add(NetPurchaseTxt);
            Panel1.Controls.Add(Label5);
            Panel1.Controls.Add(purchaseRtnTxt);
            Panel1.Controls.Add(Label6);
            Panel1.Controls.Add(PurchaseTxt);
            Panel1.Controls.Add(SalesBtn);
            Panel1.Controls.Add(Label3);
            Panel1.Controls.Add(TextBox1);
            Panel1.Controls.Add(Label2);
            Panel1.Controls.Add(SalesRtnTxt);
            Panel1.Controls.Add(Label1);
            Panel1.Controls.Add(SalesTxt);
            Panel1.Controls.Add(AddOpeningStock);
            Panel1.Controls.Add(ClossingStockAmountLabel);
            Panel1.Controls.Add(ClossingStockAmountTextBox);
            Panel1.Controls.Add(OpeningStockAmountLabel);
            Panel1.Controls.Add(OpeningStockAmountTextBox);
            Panel1.Controls.Add(CalculateBtn);
            Panel1.Controls.Add(CrBtn);
            Panel1.Controls.Add(Drbtn);
            Panel1.Location = new System.Drawing.Point(135, 118);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(812, 310);
            Panel1.TabIndex = 527;
            // 
            // BDTotal
            // 
            BDTotal.Location = new System.Drawing.Point(234, 538);
            BDTotal.Name = "BDTotal";
            BDTotal.Size = new System.Drawing.Size(100, 20);
            BDTotal.TabIndex = 557;
            // 
            // BALTotAsset
            // 
            BALTotAsset.Location = new System.Drawing.Point(234, 515);
            BALTotAsset.Name = "BALTotAsset";
            BALTotAsset.Size = new System.Drawing.Size(100, 20);
            BALTotAsset.TabIndex = 555;
            // 
            // BALTotalLiability
            // 
            BALTotalLiability.Location = new System.Drawing.Point(234, 489);
            BALTotalLiability.Name = "BALTotalLiability";
            BALTotalLiability.Size = new System.Drawing.Size(100, 20);
            BALTotalLiability.TabIndex = 553;
            // 
            // CapitalBtn
            // 
            CapitalBtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            CapitalBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            CapitalBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            CapitalBtn.FlatAppearance.BorderSize = 0;
            CapitalBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            CapitalBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            CapitalBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            CapitalBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            CapitalBtn.ForeColor = System.Drawing.Color.White;
            CapitalBtn.Location = new System.Drawing.Point(131, 174);
            CapitalBtn.Name = "CapitalBtn";
            CapitalBtn.Size = new System.Drawing.Size(110, 28);
            CapitalBtn.TabIndex = 552;
            CapitalBtn.Text = "Capital";
            CapitalBtn.UseVisualStyleBackColor = false;
            // 
            // BSProfit
            // 
            BSProfit.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            BSProfit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            BSProfit.FlatAppearance.BorderColor = System.Drawing.Color.White;
            BSProfit.FlatAppearance.BorderSize = 0;
            BSProfit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            BSProfit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            BSProfit.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            BSProfit.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            BSProfit.ForeColor = System.Drawing.Color.White;
            BSProfit.Location = new System.Drawing.Point(457, 174);
            BSProfit.Name = "BSProfit";
            BSProfit.Size = new System.Drawing.Size(95, 28);
            BSProfit.TabIndex = 551;
            BSProfit.Text = "BS Profit";
            BSProfit.UseVisualStyleBackColor = false;
            // 
            // BSAssets
            // 
            BSAssets.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            BSAssets.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            BSAssets.FlatAppearance.BorderColor = System.Drawing.Color.White;
            BSAssets.FlatAppearance.BorderSize = 0;
            BSAssets.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            BSAssets.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            BSAssets.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            BSAssets.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            BSAssets.ForeColor = System.Drawing.Color.White;
            BSAssets.Location = new System.Drawing.Point(359, 174);
            BSAssets.Name = "BSAssets";
            BSAssets.Size = new System.Drawing.Size(92, 28);
            BSAssets.TabIndex = 550;
            BSAssets.Text = "BS Assets";
            BSAssets.UseVisualStyleBackColor = false;
            // 
            // lieblinetot
            // 
            lieblinetot.Location = new System.Drawing.Point(651, 238);
            lieblinetot.Name = "lieblinetot";
            lieblinetot.Size = new System.Drawing.Size(100, 20);
            lieblinetot.TabIndex = 548;
            // 
            // LedgerHeadTblDataGridView
            // 
            LedgerHeadTblDataGridView.AllowUserToAddRows = false;
            LedgerHeadTblDataGridView.AllowUserToDeleteRows = false;
            LedgerHeadTblDataGridView.AutoGenerateColumns = false;
            LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.Color.Silver;
            LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
            LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            LedgerHeadTblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { LedgerUnder, LedLedgerType, DataGridViewTextBoxColumn12, TotalDebit, TotalCredit, LedStatementBalance, PreviousPeriodDR, PreviousPeriodCR, PreviousPeriodTotal });
            LedgerHeadTblDataGridView.DataSource = LedgerHeadTblBindingSource;
            DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle9.BackColor = System.Drawing.Color.Silver;
            DataGridViewCellStyle9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption;
            DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black;
            DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle9;
            LedgerHeadTblDataGridView.Location = new System.Drawing.Point(37, 294);
            LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView";
            LedgerHeadTblDataGridView.ReadOnly = true;
            LedgerHeadTblDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None;
            LedgerHeadTblDataGridView.RowHeadersVisible = false;
            LedgerHeadTblDataGridView.RowHeadersWidth = 51;
            LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            LedgerHeadTblDataGridView.Size = new System.Drawing.Size(786, 164);
            LedgerHeadTblDataGridView.TabIndex = 487;
            // 
            // LedgerUnder
            // 
            LedgerUnder.DataPropertyName = "LedgerUnder";
            LedgerUnder.HeaderText = "Under";
            LedgerUnder.MinimumWidth = 6;
            LedgerUnder.Name = "LedgerUnder";
            LedgerUnder.ReadOnly = true;
            LedgerUnder.Width = 125;
            // 
            // LedLedgerType
            // 
            LedLedgerType.DataPropertyName = "LedLedgerType";
            LedLedgerType.HeaderText = "Group";
            LedLedgerType.MinimumWidth = 6;
            LedLedgerType.Name = "LedLedgerType";
            LedLedgerType.ReadOnly = true;
            LedLedgerType.Width = 80;
            // 
            // DataGridViewTextBoxColumn12
            // 
            DataGridViewTextBoxColumn12.DataPropertyName = "LedName";
            DataGridViewTextBoxColumn12.HeaderText = "LedName";
            DataGridViewTextBoxColumn12.MinimumWidth = 6;
            DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            DataGridViewTextBoxColumn12.ReadOnly = true;
            DataGridViewTextBoxColumn12.Width = 150;
            // 
            // TotalDebit
            // 
            TotalDebit.DataPropertyName = "TotalDebit";
            TotalDebit.HeaderText = "TotalDebit";
            TotalDebit.MinimumWidth = 6;
            TotalDebit.Name = "TotalDebit";
            TotalDebit.ReadOnly = true;
            TotalDebit.Width = 125;
            // 
            // TotalCredit
            // 
            TotalCredit.DataPropertyName = "TotalCredit";
            TotalCredit.HeaderText = "TotalCredit";
            TotalCredit.MinimumWidth = 6;
            TotalCredit.Name = "TotalCredit";
            TotalCredit.ReadOnly = true;
            TotalCredit.Width = 125;
            // 
            // LedStatementBalance
            // 
            LedStatementBalance.DataPropertyName = "LedStatementBalance";
            DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle10.Format = "N2";
            DataGridViewCellStyle10.NullValue = "0";
            LedStatementBalance.DefaultCellStyle = DataGridViewCellStyle10;
            LedStatementBalance.HeaderText = "5CurrentBal";
            LedStatementBalance.MinimumWidth = 6;
            LedStatementBalance.Name = "LedStatementBalance";
            LedStatementBalance.ReadOnly = true;
            LedStatementBalance.Width = 80;
            // 
            // PreviousPeriodDR
            // 
            PreviousPeriodDR.DataPropertyName = "PreviousPeriodDR";
            PreviousPeriodDR.HeaderText = "OpeningDR";
            PreviousPeriodDR.Name = "PreviousPeriodDR";
            PreviousPeriodDR.ReadOnly = true;
            // 
            // PreviousPeriodCR
            // 
            PreviousPeriodCR.DataPropertyName = "PreviousPeriodCR";
            PreviousPeriodCR.HeaderText = "OpeningCR";
            PreviousPeriodCR.Name = "PreviousPeriodCR";
            PreviousPeriodCR.ReadOnly = true;
            // 
            // PreviousPeriodTotal
            // 
            PreviousPeriodTotal.DataPropertyName = "PreviousPeriodTotal";
            PreviousPeriodTotal.HeaderText = "8OpeningTotal";
            PreviousPeriodTotal.Name = "PreviousPeriodTotal";
            PreviousPeriodTotal.ReadOnly = true;
            // 
            // LedgerHeadTblBindingSource
            // 
            LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl";
            LedgerHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // totaltemptxt
            // 
            totaltemptxt.Location = new System.Drawing.Point(651, 211);
            totaltemptxt.Name = "totaltemptxt";
            totaltemptxt.Size = new System.Drawing.Size(100, 20);
            totaltemptxt.TabIndex = 546;
            // 
            // tempans2
            // 
            tempans2.Location = new System.Drawing.Point(651, 185);
            tempans2.Name = "tempans2";
            tempans2.Size = new System.Drawing.Size(100, 20);
            tempans2.TabIndex = 544;
            // 
            // TotalLiabilityTxt
            // 
            TotalLiabilityTxt.Location = new System.Drawing.Point(477, 257);
            TotalLiabilityTxt.Name = "TotalLiabilityTxt";
            TotalLiabilityTxt.Size = new System.Drawing.Size(100, 20);
            TotalLiabilityTxt.TabIndex = 542;
            // 
            // CurrentLiabilityTxt
            // 
            CurrentLiabilityTxt.Location = new System.Drawing.Point(477, 234);
            CurrentLiabilityTxt.Name = "CurrentLiabilityTxt";
            CurrentLiabilityTxt.Size = new System.Drawing.Size(100, 20);
            CurrentLiabilityTxt.TabIndex = 540;
            // 
            // OpenignLiabilityTxt
            // 
            OpenignLiabilityTxt.Location = new System.Drawing.Point(477, 208);
            OpenignLiabilityTxt.Name = "OpenignLiabilityTxt";
            OpenignLiabilityTxt.Size = new System.Drawing.Size(100, 20);
            OpenignLiabilityTxt.TabIndex = 538;
            // 
            // BSLiabilities
            // 
            BSLiabilities.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            BSLiabilities.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            BSLiabilities.FlatAppearance.BorderColor = System.Drawing.Color.White;
            BSLiabilities.FlatAppearance.BorderSize = 0;
            BSLiabilities.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            BSLiabilities.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            BSLiabilities.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            BSLiabilities.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            BSLiabilities.ForeColor = System.Drawing.Color.White;
            BSLiabilities.Location = new System.Drawing.Point(247, 174);
            BSLiabilities.Name = "BSLiabilities";
            BSLiabilities.Size = new System.Drawing.Size(110, 28);
            BSLiabilities.TabIndex = 537;
            BSLiabilities.Text = "BS Liabilities";
            BSLiabilities.UseVisualStyleBackColor = false;
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            Button1.ForeColor = System.Drawing.Color.White;
            Button1.Location = new System.Drawing.Point(46, 230);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(100, 20);
            Button1.TabIndex = 535;
            Button1.Text = "openingDt";
            Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button1.UseVisualStyleBackColor = false;
            // 
            // OpeningDt
            // 
            OpeningDt.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            OpeningDt.Location = new System.Drawing.Point(145, 230);
            OpeningDt.Name = "OpeningDt";
            OpeningDt.Size = new System.Drawing.Size(147, 20);
            OpeningDt.TabIndex = 533;
            OpeningDt.Value = new System.DateTime(1800, 2, 10, 18, 0, 0, 0);
            // 
            // Button3
            // 
            Button3.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button3.FlatAppearance.BorderSize = 0;
            Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            Button3.ForeColor = System.Drawing.Color.White;
            Button3.Location = new System.Drawing.Point(46, 256);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(100, 20);
            Button3.TabIndex = 536;
            Button3.Text = "OneDayBefore";
            Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button3.UseVisualStyleBackColor = false;
            // 
            // OneDayBefore
            // 
            OneDayBefore.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            OneDayBefore.Location = new System.Drawing.Point(145, 256);
            OneDayBefore.Name = "OneDayBefore";
            OneDayBefore.Size = new System.Drawing.Size(147, 20);
            OneDayBefore.TabIndex = 534;
            // 
            // bal2
            // 
            bal2.Location = new System.Drawing.Point(833, 257);
            bal2.Name = "bal2";
            bal2.Size = new System.Drawing.Size(100, 20);
            bal2.TabIndex = 531;
            // 
            // cr2
            // 
            cr2.Location = new System.Drawing.Point(833, 231);
            cr2.Name = "cr2";
            cr2.Size = new System.Drawing.Size(100, 20);
            cr2.TabIndex = 529;
            // 
            // dr2
            // 
            dr2.Location = new System.Drawing.Point(833, 205);
            dr2.Name = "dr2";
            dr2.Size = new System.Drawing.Size(100, 20);
            dr2.TabIndex = 527;
            // 
            // TotalIndirectExt
            // 
            TotalIndirectExt.Location = new System.Drawing.Point(861, 179);
            TotalIndirectExt.Name = "TotalIndirectExt";
            TotalIndirectExt.Size = new System.Drawing.Size(100, 20);
            TotalIndirectExt.TabIndex = 525;
            // 
            // IndirectExt
            // 
            IndirectExt.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            IndirectExt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            IndirectExt.FlatAppearance.BorderColor = System.Drawing.Color.White;
            IndirectExt.FlatAppearance.BorderSize = 0;
            IndirectExt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            IndirectExt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            IndirectExt.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            IndirectExt.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            IndirectExt.ForeColor = System.Drawing.Color.White;
            IndirectExt.Location = new System.Drawing.Point(247, 136);
            IndirectExt.Name = "IndirectExt";
            IndirectExt.Size = new System.Drawing.Size(137, 28);
            IndirectExt.TabIndex = 524;
            IndirectExt.Text = "In DirectExpenses";
            IndirectExt.UseVisualStyleBackColor = false;
            // 
            // IndirectIncomeTxt
            // 
            IndirectIncomeTxt.Location = new System.Drawing.Point(861, 148);
            IndirectIncomeTxt.Name = "IndirectIncomeTxt";
            IndirectIncomeTxt.Size = new System.Drawing.Size(100, 20);
            IndirectIncomeTxt.TabIndex = 522;
            // 
            // IndirectIncomeBtn
            // 
            IndirectIncomeBtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            IndirectIncomeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            IndirectIncomeBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            IndirectIncomeBtn.FlatAppearance.BorderSize = 0;
            IndirectIncomeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            IndirectIncomeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            IndirectIncomeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            IndirectIncomeBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            IndirectIncomeBtn.ForeColor = System.Drawing.Color.White;
            IndirectIncomeBtn.Location = new System.Drawing.Point(129, 136);
            IndirectIncomeBtn.Name = "IndirectIncomeBtn";
            IndirectIncomeBtn.Size = new System.Drawing.Size(112, 28);
            IndirectIncomeBtn.TabIndex = 521;
            IndirectIncomeBtn.Text = "in DirectIncome";
            IndirectIncomeBtn.UseVisualStyleBackColor = false;
            // 
            // baltoal
            // 
            baltoal.Location = new System.Drawing.Point(861, 62);
            baltoal.Name = "baltoal";
            baltoal.Size = new System.Drawing.Size(100, 20);
            baltoal.TabIndex = 519;
            // 
            // crtotal
            // 
            crtotal.Location = new System.Drawing.Point(861, 36);
            crtotal.Name = "crtotal";
            crtotal.Size = new System.Drawing.Size(100, 20);
            crtotal.TabIndex = 517;
            // 
            // drtotal
            // 
            drtotal.Location = new System.Drawing.Point(861, 10);
            drtotal.Name = "drtotal";
            drtotal.Size = new System.Drawing.Size(100, 20);
            drtotal.TabIndex = 515;
            // 
            // tempanstxtt
            // 
            tempanstxtt.Location = new System.Drawing.Point(651, 159);
            tempanstxtt.Name = "tempanstxtt";
            tempanstxtt.Size = new System.Drawing.Size(100, 20);
            tempanstxtt.TabIndex = 513;
            // 
            // TotalDirectExp
            // 
            TotalDirectExp.Location = new System.Drawing.Point(697, 37);
            TotalDirectExp.Name = "TotalDirectExp";
            TotalDirectExp.Size = new System.Drawing.Size(100, 20);
            TotalDirectExp.TabIndex = 511;
            // 
            // directexpcalc
            // 
            directexpcalc.BackColor = System.Drawing.Color.Crimson;
            directexpcalc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            directexpcalc.FlatAppearance.BorderColor = System.Drawing.Color.White;
            directexpcalc.FlatAppearance.BorderSize = 0;
            directexpcalc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            directexpcalc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            directexpcalc.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            directexpcalc.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            directexpcalc.ForeColor = System.Drawing.Color.White;
            directexpcalc.Location = new System.Drawing.Point(816, 102);
            directexpcalc.Name = "directexpcalc";
            directexpcalc.Size = new System.Drawing.Size(96, 28);
            directexpcalc.TabIndex = 510;
            directexpcalc.Text = "dir ecp car";
            directexpcalc.UseVisualStyleBackColor = false;
            // 
            // AccountGroupHeadDataGridView
            // 
            AccountGroupHeadDataGridView.AllowUserToAddRows = false;
            AccountGroupHeadDataGridView.AllowUserToDeleteRows = false;
            AccountGroupHeadDataGridView.AutoGenerateColumns = false;
            AccountGroupHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            AccountGroupHeadDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn9 });
            AccountGroupHeadDataGridView.DataSource = AccountGroupHeadBindingSource;
            AccountGroupHeadDataGridView.Location = new System.Drawing.Point(7, 58);
            AccountGroupHeadDataGridView.Name = "AccountGroupHeadDataGridView";
            AccountGroupHeadDataGridView.ReadOnly = true;
            AccountGroupHeadDataGridView.Size = new System.Drawing.Size(55, 106);
            AccountGroupHeadDataGridView.TabIndex = 509;
            // 
            // DataGridViewTextBoxColumn8
            // 
            DataGridViewTextBoxColumn8.DataPropertyName = "GroupName";
            DataGridViewTextBoxColumn8.HeaderText = "GroupName";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            DataGridViewTextBoxColumn8.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn9
            // 
            DataGridViewTextBoxColumn9.DataPropertyName = "GrupUnder";
            DataGridViewTextBoxColumn9.HeaderText = "GrupUnder";
            DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            DataGridViewTextBoxColumn9.ReadOnly = true;
            // 
            // AccountGroupHeadBindingSource
            // 
            AccountGroupHeadBindingSource.DataMember = "AccountGroupHead";
            AccountGroupHeadBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // DirectIncomeBtn
            // 
            DirectIncomeBtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            DirectIncomeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            DirectIncomeBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            DirectIncomeBtn.FlatAppearance.BorderSize = 0;
            DirectIncomeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            DirectIncomeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            DirectIncomeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            DirectIncomeBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            DirectIncomeBtn.ForeColor = System.Drawing.Color.White;
            DirectIncomeBtn.Location = new System.Drawing.Point(709, 102);
            DirectIncomeBtn.Name = "DirectIncomeBtn";
            DirectIncomeBtn.Size = new System.Drawing.Size(101, 28);
            DirectIncomeBtn.TabIndex = 509;
            DirectIncomeBtn.Text = "DirectIncome";
            DirectIncomeBtn.UseVisualStyleBackColor = false;
            // 
            // DirectIncomeTxt
            // 
            DirectIncomeTxt.Location = new System.Drawing.Point(697, 11);
            DirectIncomeTxt.Name = "DirectIncomeTxt";
            DirectIncomeTxt.Size = new System.Drawing.Size(100, 20);
            DirectIncomeTxt.TabIndex = 507;
            // 
            // NetPurchaseTxt
            // 
            NetPurchaseTxt.Location = new System.Drawing.Point(510, 62);
            NetPurchaseTxt.Name = "NetPurchaseTxt";
            NetPurchaseTxt.Size = new System.Drawing.Size(100, 20);
            NetPurchaseTxt.TabIndex = 505;
            // 
            // purchaseRtnTxt
            // 
            purchaseRtnTxt.Location = new System.Drawing.Point(510, 36);
            purchaseRtnTxt.Name = "purchaseRtnTxt";
            purchaseRtnTxt.Size = new System.Drawing.Size(100, 20);
            purchaseRtnTxt.TabIndex = 503;
            // 
            // PurchaseTxt
            // 
            PurchaseTxt.Location = new System.Drawing.Point(510, 10);
            PurchaseTxt.Name = "PurchaseTxt";
            PurchaseTxt.Size = new System.Drawing.Size(100, 20);
            PurchaseTxt.TabIndex = 501;
            // 
            // SalesBtn
            // 
            SalesBtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            SalesBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            SalesBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            SalesBtn.FlatAppearance.BorderSize = 0;
            SalesBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            SalesBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            SalesBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            SalesBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            SalesBtn.ForeColor = System.Drawing.Color.White;
            SalesBtn.Location = new System.Drawing.Point(541, 102);
            SalesBtn.Name = "SalesBtn";
            SalesBtn.Size = new System.Drawing.Size(162, 28);
            SalesBtn.TabIndex = 500;
            SalesBtn.Text = "Sales and purchase";
            SalesBtn.UseVisualStyleBackColor = false;
            // 
            // TextBox1
            // 
            TextBox1.Location = new System.Drawing.Point(320, 62);
            TextBox1.Name = "TextBox1";
            TextBox1.Size = new System.Drawing.Size(100, 20);
            TextBox1.TabIndex = 498;
            // 
            // SalesRtnTxt
            // 
            SalesRtnTxt.Location = new System.Drawing.Point(320, 36);
            SalesRtnTxt.Name = "SalesRtnTxt";
            SalesRtnTxt.Size = new System.Drawing.Size(100, 20);
            SalesRtnTxt.TabIndex = 496;
            // 
            // SalesTxt
            // 
            SalesTxt.Location = new System.Drawing.Point(320, 10);
            SalesTxt.Name = "SalesTxt";
            SalesTxt.Size = new System.Drawing.Size(100, 20);
            SalesTxt.TabIndex = 494;
            // 
            // AddOpeningStock
            // 
            AddOpeningStock.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            AddOpeningStock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            AddOpeningStock.FlatAppearance.BorderColor = System.Drawing.Color.White;
            AddOpeningStock.FlatAppearance.BorderSize = 0;
            AddOpeningStock.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            AddOpeningStock.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            AddOpeningStock.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            AddOpeningStock.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            AddOpeningStock.ForeColor = System.Drawing.Color.White;
            AddOpeningStock.Location = new System.Drawing.Point(426, 102);
            AddOpeningStock.Name = "AddOpeningStock";
            AddOpeningStock.Size = new System.Drawing.Size(109, 28);
            AddOpeningStock.TabIndex = 493;
            AddOpeningStock.Text = "OpStk";
            AddOpeningStock.UseVisualStyleBackColor = false;
            // 
            // ClossingStockAmountTextBox
            // 
            ClossingStockAmountTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", PhysicalInventoryRegisterBindingSource, "ClossingStockAmount", true));
            ClossingStockAmountTextBox.Location = new System.Drawing.Point(129, 37);
            ClossingStockAmountTextBox.Name = "ClossingStockAmountTextBox";
            ClossingStockAmountTextBox.Size = new System.Drawing.Size(100, 20);
            ClossingStockAmountTextBox.TabIndex = 492;
            // 
            // PhysicalInventoryRegisterBindingSource
            // 
            PhysicalInventoryRegisterBindingSource.DataMember = "PhysicalInventoryRegister";
            PhysicalInventoryRegisterBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // OpeningStockAmountTextBox
            // 
            OpeningStockAmountTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", PhysicalInventoryRegisterBindingSource, "OpeningStockAmount", true));
            OpeningStockAmountTextBox.Location = new System.Drawing.Point(129, 14);
            OpeningStockAmountTextBox.Name = "OpeningStockAmountTextBox";
            OpeningStockAmountTextBox.Size = new System.Drawing.Size(100, 20);
            OpeningStockAmountTextBox.TabIndex = 491;
            // 
            // CalculateBtn
            // 
            CalculateBtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            CalculateBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            CalculateBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            CalculateBtn.FlatAppearance.BorderSize = 0;
            CalculateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            CalculateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            CalculateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            CalculateBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            CalculateBtn.ForeColor = System.Drawing.Color.White;
            CalculateBtn.Location = new System.Drawing.Point(311, 102);
            CalculateBtn.Name = "CalculateBtn";
            CalculateBtn.Size = new System.Drawing.Size(109, 28);
            CalculateBtn.TabIndex = 490;
            CalculateBtn.Text = "Calculate";
            CalculateBtn.UseVisualStyleBackColor = false;
            // 
            // CrBtn
            // 
            CrBtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            CrBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            CrBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            CrBtn.FlatAppearance.BorderSize = 0;
            CrBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            CrBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            CrBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            CrBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            CrBtn.ForeColor = System.Drawing.Color.White;
            CrBtn.Location = new System.Drawing.Point(220, 102);
            CrBtn.Name = "CrBtn";
            CrBtn.Size = new System.Drawing.Size(85, 28);
            CrBtn.TabIndex = 489;
            CrBtn.Text = "Cr";
            CrBtn.UseVisualStyleBackColor = false;
            // 
            // Drbtn
            // 
            Drbtn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Drbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Drbtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            Drbtn.FlatAppearance.BorderSize = 0;
            Drbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            Drbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            Drbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Drbtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            Drbtn.ForeColor = System.Drawing.Color.White;
            Drbtn.Location = new System.Drawing.Point(129, 102);
            Drbtn.Name = "Drbtn";
            Drbtn.Size = new System.Drawing.Size(85, 28);
            Drbtn.TabIndex = 488;
            Drbtn.Text = "Dr";
            Drbtn.UseVisualStyleBackColor = false;
            // 
            // OPeningStockTxt
            // 
            OPeningStockTxt.Location = new System.Drawing.Point(239, 99);
            OPeningStockTxt.Name = "OPeningStockTxt";
            OPeningStockTxt.Size = new System.Drawing.Size(100, 20);
            OPeningStockTxt.TabIndex = 528;
            // 
            // ClossingStockTxt
            // 
            ClossingStockTxt.Location = new System.Drawing.Point(239, 125);
            ClossingStockTxt.Name = "ClossingStockTxt";
            ClossingStockTxt.Size = new System.Drawing.Size(100, 20);
            ClossingStockTxt.TabIndex = 529;
            // 
            // Panel4
            // 
            Panel4.Controls.Add(RadioButton4);
            Panel4.Controls.Add(RadioButton3);
            Panel4.Controls.Add(RadioButton2);
            Panel4.Controls.Add(RadioButton1);
            Panel4.Controls.Add(LinkLabel1);
            Panel4.Controls.Add(StockValueCmb);
            Panel4.Controls.Add(AllCheck);
            Panel4.Controls.Add(Button2);
            Panel4.Controls.Add(BranchCombo);
            Panel4.Controls.Add(ShowBttnn);
            Panel4.Controls.Add(Button9);
            Panel4.Controls.Add(StartDate);
            Panel4.Controls.Add(Button8);
            Panel4.Controls.Add(EndDate);
            Panel4.Dock = System.Windows.Forms.DockStyle.Bottom;
            Panel4.Location = new System.Drawing.Point(3, 154);
            Panel4.Name = "Panel4";
            Panel4.Size = new System.Drawing.Size(267, 265);
            Panel4.TabIndex = 0;
            // 
            // RadioButton4
            // 
            RadioButton4.AutoSize = true;
            RadioButton4.Checked = true;
            RadioButton4.Location = new System.Drawing.Point(10, 14);
            RadioButton4.Name = "RadioButton4";
            RadioButton4.Size = new System.Drawing.Size(192, 17);
            RadioButton4.TabIndex = 461;
            RadioButton4.TabStop = true;
            RadioButton4.Text = "Stock Value From Inventory Ledger";
            RadioButton4.UseVisualStyleBackColor = true;
            // 
            // RadioButton3
            // 
            RadioButton3.AutoSize = true;
            RadioButton3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            RadioButton3.ForeColor = System.Drawing.Color.Red;
            RadioButton3.Location = new System.Drawing.Point(10, 80);
            RadioButton3.Name = "RadioButton3";
            RadioButton3.Size = new System.Drawing.Size(246, 17);
            RadioButton3.TabIndex = 460;
            RadioButton3.Text = "Physical Opening and Item Wise Closing Stock";
            RadioButton3.UseVisualStyleBackColor = true;
            // 
            // RadioButton2
            // 
            RadioButton2.AutoSize = true;
            RadioButton2.Location = new System.Drawing.Point(10, 59);
            RadioButton2.Name = "RadioButton2";
            RadioButton2.Size = new System.Drawing.Size(196, 17);
            RadioButton2.TabIndex = 459;
            RadioButton2.Text = "Physical Opening and Closing Stock";
            RadioButton2.UseVisualStyleBackColor = true;
            // 
            // RadioButton1
            // 
            RadioButton1.AutoSize = true;
            RadioButton1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            RadioButton1.ForeColor = System.Drawing.Color.Red;
            RadioButton1.Location = new System.Drawing.Point(10, 37);
            RadioButton1.Name = "RadioButton1";
            RadioButton1.Size = new System.Drawing.Size(204, 17);
            RadioButton1.TabIndex = 458;
            RadioButton1.Text = "Item Wise Opening and Closing Stock";
            RadioButton1.UseVisualStyleBackColor = true;
            // 
            // LinkLabel1
            // 
            LinkLabel1.AutoSize = true;
            LinkLabel1.BackColor = System.Drawing.SystemColors.ControlLight;
            LinkLabel1.Font = new System.Drawing.Font("Microsoft Sans Serif", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            LinkLabel1.Location = new System.Drawing.Point(220, 102);
            LinkLabel1.Name = "LinkLabel1";
            LinkLabel1.Size = new System.Drawing.Size(18, 20);
            LinkLabel1.TabIndex = 457;
            LinkLabel1.TabStop = true;
            LinkLabel1.Text = "+";
            LinkLabel1.Visible = false;
            // 
            // StockValueCmb
            // 
            StockValueCmb.DataSource = PhysicalInventoryRegisterBindingSource;
            StockValueCmb.DisplayMember = "Tittle";
            StockValueCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            StockValueCmb.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F);
            StockValueCmb.FormattingEnabled = true;
            StockValueCmb.Location = new System.Drawing.Point(9, 99);
            StockValueCmb.Name = "StockValueCmb";
            StockValueCmb.Size = new System.Drawing.Size(247, 26);
            StockValueCmb.TabIndex = 456;
            StockValueCmb.Visible = false;
            // 
            // AllCheck
            // 
            AllCheck.AutoSize = true;
            AllCheck.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            AllCheck.ForeColor = System.Drawing.Color.White;
            AllCheck.Location = new System.Drawing.Point(73, 143);
            AllCheck.Name = "AllCheck";
            AllCheck.Size = new System.Drawing.Size(37, 17);
            AllCheck.TabIndex = 450;
            AllCheck.Text = "All";
            AllCheck.UseVisualStyleBackColor = false;
            // 
            // Button2
            // 
            Button2.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button2.FlatAppearance.BorderSize = 0;
            Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            Button2.ForeColor = System.Drawing.Color.White;
            Button2.Location = new System.Drawing.Point(10, 138);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(100, 26);
            Button2.TabIndex = 451;
            Button2.Text = "Branch";
            Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button2.UseVisualStyleBackColor = false;
            // 
            // BranchCombo
            // 
            BranchCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            BranchCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems;
            BranchCombo.BackColor = System.Drawing.Color.White;
            BranchCombo.DataSource = BranchHeadTblBindingSource;
            BranchCombo.DisplayMember = "BranchName";
            BranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            BranchCombo.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            BranchCombo.ForeColor = System.Drawing.Color.Black;
            BranchCombo.FormattingEnabled = true;
            BranchCombo.Location = new System.Drawing.Point(109, 138);
            BranchCombo.Name = "BranchCombo";
            BranchCombo.Size = new System.Drawing.Size(147, 26);
            BranchCombo.TabIndex = 449;
            // 
            // BranchHeadTblBindingSource
            // 
            BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
            BranchHeadTblBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // ShowBttnn
            // 
            ShowBttnn.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            ShowBttnn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            ShowBttnn.FlatAppearance.BorderColor = System.Drawing.Color.White;
            ShowBttnn.FlatAppearance.BorderSize = 0;
            ShowBttnn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            ShowBttnn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            ShowBttnn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            ShowBttnn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F);
            ShowBttnn.ForeColor = System.Drawing.Color.White;
            ShowBttnn.Location = new System.Drawing.Point(10, 222);
            ShowBttnn.Name = "ShowBttnn";
            ShowBttnn.Size = new System.Drawing.Size(246, 31);
            ShowBttnn.TabIndex = 455;
            ShowBttnn.Text = "Show Report";
            ShowBttnn.UseVisualStyleBackColor = false;
            // 
            // Button9
            // 
            Button9.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button9.FlatAppearance.BorderSize = 0;
            Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            Button9.ForeColor = System.Drawing.Color.White;
            Button9.Location = new System.Drawing.Point(10, 170);
            Button9.Name = "Button9";
            Button9.Size = new System.Drawing.Size(100, 20);
            Button9.TabIndex = 447;
            Button9.Text = "Start Date";
            Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button9.UseVisualStyleBackColor = false;
            // 
            // StartDate
            // 
            StartDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            StartDate.Location = new System.Drawing.Point(109, 170);
            StartDate.Name = "StartDate";
            StartDate.Size = new System.Drawing.Size(147, 20);
            StartDate.TabIndex = 445;
            // 
            // Button8
            // 
            Button8.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button8.FlatAppearance.BorderSize = 0;
            Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
            Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button8.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            Button8.ForeColor = System.Drawing.Color.White;
            Button8.Location = new System.Drawing.Point(10, 196);
            Button8.Name = "Button8";
            Button8.Size = new System.Drawing.Size(100, 20);
            Button8.TabIndex = 448;
            Button8.Text = "End Date";
            Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Button8.UseVisualStyleBackColor = false;
            // 
            // EndDate
            // 
            EndDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            EndDate.Location = new System.Drawing.Point(109, 196);
            EndDate.Name = "EndDate";
            EndDate.Size = new System.Drawing.Size(147, 20);
            EndDate.TabIndex = 446;
            // 
            // CheckBox1
            // 
            CheckBox1.AutoSize = true;
            CheckBox1.Location = new System.Drawing.Point(15, 35);
            CheckBox1.Name = "CheckBox1";
            CheckBox1.Size = new System.Drawing.Size(58, 17);
            CheckBox1.TabIndex = 1;
            CheckBox1.Text = "Details";
            CheckBox1.UseVisualStyleBackColor = true;
            CheckBox1.Visible = false;
            // 
            // BranchHeadTblTableAdapter
            // 
            BranchHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // LedgerHeadTblTableAdapter
            // 
            LedgerHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // TableAdapterManager
            // 
            TableAdapterManager.AccountGroupHeadTableAdapter = null;
            TableAdapterManager.AccountUndersTblTableAdapter = null;
            TableAdapterManager.AccTBtblTableAdapter = null;
            TableAdapterManager.ActivityMonitor2TableAdapter = null;
            TableAdapterManager.AlternativeItemsTableAdapter = null;
            TableAdapterManager.AreaPartyTBLTableAdapter = null;
            TableAdapterManager.AttachDocTblTableAdapter = null;
            TableAdapterManager.BackupDataSetBeforeUpdate = false;
            TableAdapterManager.BalanceSheetAssetsTableAdapter = null;
            TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = null;
            TableAdapterManager.BarcodeImageTblTableAdapter = null;
            TableAdapterManager.BatchAutoGenTableAdapter = null;
            TableAdapterManager.BatchHeadTableAdapter = null;
            TableAdapterManager.BranchHeadTblTableAdapter = BranchHeadTblTableAdapter;
            TableAdapterManager.BudgetAssignTableAdapter = null;
            TableAdapterManager.BudgetMainTableAdapter = null;
            TableAdapterManager.BVSettleTableAdapter = null;
            TableAdapterManager.CategoryHeadTableAdapter = null;
            TableAdapterManager.ChartOfAccountsTableAdapter = null;
            TableAdapterManager.CLTraItmRptTableAdapter = null;
            TableAdapterManager.CLTraSingleRptTableAdapter = null;
            TableAdapterManager.CompanyTBLTableAdapter = null;
            TableAdapterManager.CounterClossingTableAdapter = null;
            TableAdapterManager.CounterTrSummaryTableAdapter = null;
            TableAdapterManager.CounterUserLoginTableAdapter = null;
            TableAdapterManager.CountryListTBLTableAdapter = null;
            TableAdapterManager.CurrencyHeadTableAdapter = null;
            TableAdapterManager.CusTAndCTableAdapter = null;
            TableAdapterManager.DataEntryUpdTableAdapter = null;
            TableAdapterManager.DaySummaryCategoryTableAdapter = null;
            TableAdapterManager.DaySummaryItemTableAdapter = null;
            TableAdapterManager.DBverTBLTableAdapter = null;
            TableAdapterManager.ERGTableAdapter = null;
            TableAdapterManager.FinancialYearTBLTableAdapter = null;
            TableAdapterManager.FTP_TblTableAdapter = null;
            TableAdapterManager.InquiryListTblTableAdapter = null;
            TableAdapterManager.InquiryStatusTblTableAdapter = null;
            TableAdapterManager.ItemAddonsTableAdapter = null;
            TableAdapterManager.ItemDescriptionTableAdapter = null;
            TableAdapterManager.ItemGroupTblTableAdapter = null;
            TableAdapterManager.ItemHeadSettingsTableAdapter = null;
            TableAdapterManager.ItemHeadTblTableAdapter = null;
            TableAdapterManager.KOTStatusTBLTableAdapter = null;
            TableAdapterManager.LedgerAllMainTableAdapter = null;
            TableAdapterManager.LedgerHeadTblTableAdapter = LedgerHeadTblTableAdapter;
            TableAdapterManager.LedgerMainTBLTableAdapter = null;
            TableAdapterManager.LedgerVoucherTBLTableAdapter = null;
            TableAdapterManager.ManufacturerTblTableAdapter = null;
            TableAdapterManager.MOPBankSummaryTableAdapter = null;
            TableAdapterManager.MOPCreditSummaryTableAdapter = null;
            TableAdapterManager.MOPEmployeeSummaryTableAdapter = null;
            TableAdapterManager.MOPSummaryTableAdapter = null;
            TableAdapterManager.MOPUserSummaryTableAdapter = null;
            TableAdapterManager.NotesTBLTableAdapter = null;
            TableAdapterManager.OrderMgmtTableAdapter = null;
            TableAdapterManager.OrderTBLTableAdapter = null;
            TableAdapterManager.PandLAccountTableAdapter = null;
            TableAdapterManager.PartyDataTableAdapter = null;
            TableAdapterManager.PayRollTableAdapter = null;
            TableAdapterManager.PhysicalInventoryRegisterTableAdapter = null;
            TableAdapterManager.PRAttendanceTBLTableAdapter = null;
            TableAdapterManager.PREmployeeTBLTableAdapter = null;
            TableAdapterManager.ProfitMarginTBLTableAdapter = null;
            TableAdapterManager.ProjectHeadTableAdapter = null;
            TableAdapterManager.ProjectItemHeadTableAdapter = null;
            TableAdapterManager.ProjectLabelsTBLTableAdapter = null;
            TableAdapterManager.RackHeadTblTableAdapter = null;
            TableAdapterManager.ReminderTableAdapter = null;
            TableAdapterManager.ReportTittleTableAdapter = null;
            TableAdapterManager.SectionsTBLTableAdapter = null;
            TableAdapterManager.SerialsLedTBLTableAdapter = null;
            TableAdapterManager.SerialsTBLTableAdapter = null;
            TableAdapterManager.ShiftsTableAdapter = null;
            TableAdapterManager.SMSSettingsTBLTableAdapter = null;
            TableAdapterManager.SMSStoreTBLTableAdapter = null;
            TableAdapterManager.SMSTemplateTBLTableAdapter = null;
            TableAdapterManager.StateListTBLTableAdapter = null;
            TableAdapterManager.StkRptWidthRpTableAdapter = null;
            TableAdapterManager.StockLocationHeadTableAdapter = null;
            TableAdapterManager.StockOrderRequestTableAdapter = null;
            TableAdapterManager.SummarisedTraItmRptTableAdapter = null;
            TableAdapterManager.SummariseSingleRptTableAdapter = null;
            TableAdapterManager.TaxCategoryHeadTableAdapter = null;
            TableAdapterManager.TaxHeadTblTableAdapter = null;
            TableAdapterManager.TaxSummaryTBLTableAdapter = null;
            TableAdapterManager.TradingAccountTableAdapter = null;
            TableAdapterManager.TransactionSingleTBLTableAdapter = null;
            TableAdapterManager.TransactionsTBLTableAdapter = null;
            TableAdapterManager.TransactioRpdWidthTableAdapter = null;
            TableAdapterManager.UnitConvertionHeadTableAdapter = null;
            TableAdapterManager.UnitTblTableAdapter = null;
            TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            TableAdapterManager.UserAcc2TableAdapter = null;
            TableAdapterManager.UsrPrmissTableAdapter = null;
            TableAdapterManager.VCRefHeadTableAdapter = null;
            TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            TableAdapterManager.WIPStagesTableAdapter = null;
            TableAdapterManager.YearEndBalanceTBLTableAdapter = null;
            TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // PhysicalInventoryRegisterTableAdapter
            // 
            PhysicalInventoryRegisterTableAdapter.ClearBeforeFill = true;
            // 
            // TradingAccountBindingSource
            // 
            TradingAccountBindingSource.DataMember = "TradingAccount";
            TradingAccountBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // TradingAccountTableAdapter
            // 
            TradingAccountTableAdapter.ClearBeforeFill = true;
            // 
            // AccountGroupHeadTableAdapter
            // 
            AccountGroupHeadTableAdapter.ClearBeforeFill = true;
            // 
            // PandLAccountBindingSource
            // 
            PandLAccountBindingSource.DataMember = "PandLAccount";
            PandLAccountBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // PandLAccountTableAdapter
            // 
            PandLAccountTableAdapter.ClearBeforeFill = true;
            // 
            // BalanceSheetLiabilitiesBindingSource
            // 
            BalanceSheetLiabilitiesBindingSource.DataMember = "BalanceSheetLiabilities";
            BalanceSheetLiabilitiesBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // BalanceSheetLiabilitiesTableAdapter
            // 
            BalanceSheetLiabilitiesTableAdapter.ClearBeforeFill = true;
            // 
            // BalanceSheetAssetsBindingSource
            // 
            BalanceSheetAssetsBindingSource.DataMember = "BalanceSheetAssets";
            BalanceSheetAssetsBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // BalanceSheetAssetsTableAdapter
            // 
            BalanceSheetAssetsTableAdapter.ClearBeforeFill = true;
            // 
            // TabControl1
            // 
            TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons;
            TabControl1.Controls.Add(TabPage1);
            TabControl1.Controls.Add(TabPage2);
            TabControl1.Controls.Add(TabPage3);
            TabControl1.Dock = System.Windows.Forms.DockStyle.Fill;
            TabControl1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            TabControl1.Location = new System.Drawing.Point(0, 0);
            TabControl1.Name = "TabControl1";
            TabControl1.SelectedIndex = 0;
            TabControl1.Size = new System.Drawing.Size(1023, 614);
            TabControl1.TabIndex = 522;
            TabControl1.Visible = false;
            // 
            // TabPage1
            // 
            TabPage1.Controls.Add(TradingAccountDataGridView);
            TabPage1.Location = new System.Drawing.Point(4, 28);
            TabPage1.Name = "TabPage1";
            TabPage1.Padding = new System.Windows.Forms.Padding(3);
            TabPage1.Size = new System.Drawing.Size(1015, 582);
            TabPage1.TabIndex = 0;
            TabPage1.Text = "Trading A/C";
            TabPage1.UseVisualStyleBackColor = true;
            // 
            // TradingAccountDataGridView
            // 
            TradingAccountDataGridView.AllowUserToAddRows = false;
            TradingAccountDataGridView.AllowUserToDeleteRows = false;
            TradingAccountDataGridView.AutoGenerateColumns = false;
            TradingAccountDataGridView.BackgroundColor = System.Drawing.Color.White;
            TradingAccountDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            TradingAccountDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical;
            TradingAccountDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TradingAccountDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn6, DataGridViewTextBoxColumn7 });
            TradingAccountDataGridView.DataSource = TradingAccountBindingSource;
            TradingAccountDataGridView.Dock = System.Windows.Forms.DockStyle.Fill;
            TradingAccountDataGridView.Location = new System.Drawing.Point(3, 3);
            TradingAccountDataGridView.Name = "TradingAccountDataGridView";
            TradingAccountDataGridView.ReadOnly = true;
            TradingAccountDataGridView.RowHeadersVisible = false;
            TradingAccountDataGridView.Size = new System.Drawing.Size(1009, 576);
            TradingAccountDataGridView.TabIndex = 494;
            // 
            // DataGridViewTextBoxColumn2
            // 
            DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn2.DataPropertyName = "DrParticularsT";
            DataGridViewTextBoxColumn2.HeaderText = "Particulars";
            DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            DataGridViewTextBoxColumn2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "DrAdjustAmtT";
            DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle27.Format = "N3";
            DataGridViewCellStyle27.NullValue = null;
            DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle27;
            DataGridViewTextBoxColumn3.HeaderText = "";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            DataGridViewTextBoxColumn3.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn4
            // 
            DataGridViewTextBoxColumn4.DataPropertyName = "DrAmtT";
            DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle28.Format = "N3";
            DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle28;
            DataGridViewTextBoxColumn4.HeaderText = "Dr";
            DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            DataGridViewTextBoxColumn4.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn5
            // 
            DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn5.DataPropertyName = "CrParticularsT";
            DataGridViewTextBoxColumn5.HeaderText = "Particulars";
            DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            DataGridViewTextBoxColumn5.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn6
            // 
            DataGridViewTextBoxColumn6.DataPropertyName = "CrAdjustAmtT";
            DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle30.Format = "N3";
            DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle30;
            DataGridViewTextBoxColumn6.HeaderText = "";
            DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            DataGridViewTextBoxColumn6.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn7
            // 
            DataGridViewTextBoxColumn7.DataPropertyName = "CrAmtT";
            DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle31.Format = "N3";
            DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle31;
            DataGridViewTextBoxColumn7.HeaderText = "Cr";
            DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            DataGridViewTextBoxColumn7.ReadOnly = true;
            // 
            // TabPage2
            // 
            TabPage2.Controls.Add(PandLAccountDataGridView);
            TabPage2.Location = new System.Drawing.Point(4, 28);
            TabPage2.Name = "TabPage2";
            TabPage2.Padding = new System.Windows.Forms.Padding(3);
            TabPage2.Size = new System.Drawing.Size(1015, 582);
            TabPage2.TabIndex = 1;
            TabPage2.Text = "Profit and Loss A/C";
            TabPage2.UseVisualStyleBackColor = true;
            // 
            // PandLAccountDataGridView
            // 
            PandLAccountDataGridView.AllowUserToAddRows = false;
            PandLAccountDataGridView.AllowUserToDeleteRows = false;
            PandLAccountDataGridView.AutoGenerateColumns = false;
            PandLAccountDataGridView.BackgroundColor = System.Drawing.Color.White;
            PandLAccountDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            PandLAccountDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical;
            PandLAccountDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            PandLAccountDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn10, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn13, DataGridViewTextBoxColumn14, DataGridViewTextBoxColumn15, DataGridViewTextBoxColumn16 });
            PandLAccountDataGridView.DataSource = PandLAccountBindingSource;
            PandLAccountDataGridView.Dock = System.Windows.Forms.DockStyle.Fill;
            PandLAccountDataGridView.Location = new System.Drawing.Point(3, 3);
            PandLAccountDataGridView.Name = "PandLAccountDataGridView";
            PandLAccountDataGridView.ReadOnly = true;
            PandLAccountDataGridView.RowHeadersVisible = false;
            PandLAccountDataGridView.Size = new System.Drawing.Size(1009, 576);
            PandLAccountDataGridView.TabIndex = 497;
            // 
            // DataGridViewTextBoxColumn10
            // 
            DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn10.DataPropertyName = "DrParticularsP";
            DataGridViewTextBoxColumn10.HeaderText = "Particulars";
            DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            DataGridViewTextBoxColumn10.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn11
            // 
            DataGridViewTextBoxColumn11.DataPropertyName = "DrAdjustAmtP";
            DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle33.Format = "N3";
            DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle33;
            DataGridViewTextBoxColumn11.HeaderText = "";
            DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            DataGridViewTextBoxColumn11.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn13
            // 
            DataGridViewTextBoxColumn13.DataPropertyName = "DrAmtP";
            DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle34.Format = "N3";
            DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle34;
            DataGridViewTextBoxColumn13.HeaderText = "Dr";
            DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            DataGridViewTextBoxColumn13.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn14
            // 
            DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn14.DataPropertyName = "CrParticularsP";
            DataGridViewTextBoxColumn14.HeaderText = "Particulars";
            DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            DataGridViewTextBoxColumn14.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn15
            // 
            DataGridViewTextBoxColumn15.DataPropertyName = "CrAdjustAmtP";
            DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle36.Format = "N3";
            DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle36;
            DataGridViewTextBoxColumn15.HeaderText = "";
            DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
            DataGridViewTextBoxColumn15.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn16
            // 
            DataGridViewTextBoxColumn16.DataPropertyName = "CrAmtP";
            DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle37.Format = "N3";
            DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle37;
            DataGridViewTextBoxColumn16.HeaderText = "Cr";
            DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            DataGridViewTextBoxColumn16.ReadOnly = true;
            // 
            // TabPage3
            // 
            TabPage3.Controls.Add(TableLayoutPanel2);
            TabPage3.Location = new System.Drawing.Point(4, 28);
            TabPage3.Name = "TabPage3";
            TabPage3.Padding = new System.Windows.Forms.Padding(3);
            TabPage3.Size = new System.Drawing.Size(1015, 582);
            TabPage3.TabIndex = 2;
            TabPage3.Text = "Balance Sheet";
            TabPage3.UseVisualStyleBackColor = true;
            // 
            // TableLayoutPanel2
            // 
            TableLayoutPanel2.ColumnCount = 2;
            TableLayoutPanel2.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0F));
            TableLayoutPanel2.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0F));
            TableLayoutPanel2.Controls.Add(BalanceSheetLiabilitiesDataGridView, 0, 0);
            TableLayoutPanel2.Controls.Add(BalanceSheetAssetsDataGridView, 1, 0);
            TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill;
            TableLayoutPanel2.Location = new System.Drawing.Point(3, 3);
            TableLayoutPanel2.Name = "TableLayoutPanel2";
            TableLayoutPanel2.RowCount = 1;
            TableLayoutPanel2.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0F));
            TableLayoutPanel2.Size = new System.Drawing.Size(1009, 576);
            TableLayoutPanel2.TabIndex = 523;
            // 
            // BalanceSheetLiabilitiesDataGridView
            // 
            BalanceSheetLiabilitiesDataGridView.AllowUserToAddRows = false;
            BalanceSheetLiabilitiesDataGridView.AllowUserToDeleteRows = false;
            BalanceSheetLiabilitiesDataGridView.AutoGenerateColumns = false;
            BalanceSheetLiabilitiesDataGridView.BackgroundColor = System.Drawing.Color.White;
            BalanceSheetLiabilitiesDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            BalanceSheetLiabilitiesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical;
            BalanceSheetLiabilitiesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            BalanceSheetLiabilitiesDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn17, DataGridViewTextBoxColumn18, DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn20, BLNetTotalLi });
            BalanceSheetLiabilitiesDataGridView.DataSource = BalanceSheetLiabilitiesBindingSource;
            BalanceSheetLiabilitiesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill;
            BalanceSheetLiabilitiesDataGridView.Location = new System.Drawing.Point(3, 3);
            BalanceSheetLiabilitiesDataGridView.Name = "BalanceSheetLiabilitiesDataGridView";
            BalanceSheetLiabilitiesDataGridView.ReadOnly = true;
            BalanceSheetLiabilitiesDataGridView.RowHeadersVisible = false;
            BalanceSheetLiabilitiesDataGridView.Size = new System.Drawing.Size(498, 570);
            BalanceSheetLiabilitiesDataGridView.TabIndex = 521;
            // 
            // DataGridViewTextBoxColumn17
            // 
            DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn17.DataPropertyName = "BLParticularsLi";
            DataGridViewTextBoxColumn17.HeaderText = "Particulars";
            DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            DataGridViewTextBoxColumn17.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn18
            // 
            DataGridViewTextBoxColumn18.DataPropertyName = "BLOpeningLi";
            DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle38.Format = "N3";
            DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle38;
            DataGridViewTextBoxColumn18.HeaderText = "Opening";
            DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            DataGridViewTextBoxColumn18.ReadOnly = true;
            DataGridViewTextBoxColumn18.Visible = false;
            // 
            // DataGridViewTextBoxColumn19
            // 
            DataGridViewTextBoxColumn19.DataPropertyName = "BLcurrentLi";
            DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle39.Format = "N3";
            DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle39;
            DataGridViewTextBoxColumn19.HeaderText = "Current";
            DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            DataGridViewTextBoxColumn19.ReadOnly = true;
            DataGridViewTextBoxColumn19.Visible = false;
            // 
            // DataGridViewTextBoxColumn20
            // 
            DataGridViewTextBoxColumn20.DataPropertyName = "BLTotalLi";
            DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle40.Format = "N3";
            DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle40;
            DataGridViewTextBoxColumn20.HeaderText = "";
            DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            DataGridViewTextBoxColumn20.ReadOnly = true;
            // 
            // BLNetTotalLi
            // 
            BLNetTotalLi.DataPropertyName = "BLNetTotalLi";
            DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle41.Format = "N3";
            BLNetTotalLi.DefaultCellStyle = DataGridViewCellStyle41;
            BLNetTotalLi.HeaderText = "Total";
            BLNetTotalLi.Name = "BLNetTotalLi";
            BLNetTotalLi.ReadOnly = true;
            // 
            // BalanceSheetAssetsDataGridView
            // 
            BalanceSheetAssetsDataGridView.AllowUserToAddRows = false;
            BalanceSheetAssetsDataGridView.AllowUserToDeleteRows = false;
            BalanceSheetAssetsDataGridView.AutoGenerateColumns = false;
            BalanceSheetAssetsDataGridView.BackgroundColor = System.Drawing.Color.White;
            BalanceSheetAssetsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            BalanceSheetAssetsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical;
            BalanceSheetAssetsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            BalanceSheetAssetsDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, BLNetTotalAs });
            BalanceSheetAssetsDataGridView.DataSource = BalanceSheetAssetsBindingSource;
            BalanceSheetAssetsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill;
            BalanceSheetAssetsDataGridView.Location = new System.Drawing.Point(507, 3);
            BalanceSheetAssetsDataGridView.Name = "BalanceSheetAssetsDataGridView";
            BalanceSheetAssetsDataGridView.ReadOnly = true;
            BalanceSheetAssetsDataGridView.RowHeadersVisible = false;
            BalanceSheetAssetsDataGridView.Size = new System.Drawing.Size(499, 570);
            BalanceSheetAssetsDataGridView.TabIndex = 521;
            // 
            // DataGridViewTextBoxColumn21
            // 
            DataGridViewTextBoxColumn21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn21.DataPropertyName = "BLParticularsAs";
            DataGridViewTextBoxColumn21.HeaderText = "Particulars";
            DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            DataGridViewTextBoxColumn21.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn22
            // 
            DataGridViewTextBoxColumn22.DataPropertyName = "BLOpeningAs";
            DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle42.Format = "N3";
            DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle42;
            DataGridViewTextBoxColumn22.HeaderText = "Opening";
            DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            DataGridViewTextBoxColumn22.ReadOnly = true;
            DataGridViewTextBoxColumn22.Visible = false;
            // 
            // DataGridViewTextBoxColumn23
            // 
            DataGridViewTextBoxColumn23.DataPropertyName = "BLcurrentAs";
            DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle43.Format = "N3";
            DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle43;
            DataGridViewTextBoxColumn23.HeaderText = "Current";
            DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            DataGridViewTextBoxColumn23.ReadOnly = true;
            DataGridViewTextBoxColumn23.Visible = false;
            // 
            // DataGridViewTextBoxColumn24
            // 
            DataGridViewTextBoxColumn24.DataPropertyName = "BLTotalAs";
            DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle44.Format = "N3";
            DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle44;
            DataGridViewTextBoxColumn24.HeaderText = "";
            DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            DataGridViewTextBoxColumn24.ReadOnly = true;
            // 
            // BLNetTotalAs
            // 
            BLNetTotalAs.DataPropertyName = "BLNetTotalAs";
            DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle45.Format = "N3";
            BLNetTotalAs.DefaultCellStyle = DataGridViewCellStyle45;
            BLNetTotalAs.HeaderText = "Total";
            BLNetTotalAs.Name = "BLNetTotalAs";
            BLNetTotalAs.ReadOnly = true;
            // 
            // ItemHeadTblTableAdapter
            // 
            ItemHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // Panel2
            // 
            Panel2.Controls.Add(Panel9);
            Panel2.Controls.Add(Panel10);
            Panel2.Controls.Add(Panel5);
            Panel2.Dock = System.Windows.Forms.DockStyle.Top;
            Panel2.Location = new System.Drawing.Point(273, 0);
            Panel2.Name = "Panel2";
            Panel2.Size = new System.Drawing.Size(1023, 55);
            Panel2.TabIndex = 523;
            // 
            // Panel9
            // 
            Panel9.Controls.Add(CheckBox1);
            Panel9.Dock = System.Windows.Forms.DockStyle.Right;
            Panel9.Location = new System.Drawing.Point(813, 0);
            Panel9.Name = "Panel9";
            Panel9.Size = new System.Drawing.Size(76, 55);
            Panel9.TabIndex = 395;
            // 
            // Panel10
            // 
            Panel10.Controls.Add(Button4);
            Panel10.Controls.Add(CloseBtn);
            Panel10.Dock = System.Windows.Forms.DockStyle.Right;
            Panel10.Location = new System.Drawing.Point(889, 0);
            Panel10.Name = "Panel10";
            Panel10.Size = new System.Drawing.Size(134, 55);
            Panel10.TabIndex = 394;
            // 
            // Button4
            // 
            Button4.BackColor = System.Drawing.Color.White;
            Button4.Dock = System.Windows.Forms.DockStyle.Right;
            Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            Button4.FlatAppearance.BorderSize = 0;
            Button4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder;
            Button4.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder;
            Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button4.Font = new System.Drawing.Font("Impact", 12.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            Button4.ForeColor = System.Drawing.Color.Black;
            Button4.Location = new System.Drawing.Point(8, 0);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(42, 55);
            Button4.TabIndex = 393;
            Button4.Text = "_";
            Button4.UseVisualStyleBackColor = false;
            // 
            // CloseBtn
            // 
            CloseBtn.BackColor = System.Drawing.Color.White;
            CloseBtn.Dock = System.Windows.Forms.DockStyle.Right;
            CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            CloseBtn.FlatAppearance.BorderSize = 0;
            CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder;
            CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder;
            CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            CloseBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            CloseBtn.ForeColor = System.Drawing.Color.Black;
            CloseBtn.Location = new System.Drawing.Point(50, 0);
            CloseBtn.Name = "CloseBtn";
            CloseBtn.Size = new System.Drawing.Size(84, 55);
            CloseBtn.TabIndex = 392;
            CloseBtn.Text = "X";
            CloseBtn.UseVisualStyleBackColor = false;
            // 
            // Panel5
            // 
            Panel5.Controls.Add(HedderLabel);
            Panel5.Controls.Add(Panel12);
            Panel5.Dock = System.Windows.Forms.DockStyle.Left;
            Panel5.Location = new System.Drawing.Point(0, 0);
            Panel5.Name = "Panel5";
            Panel5.Size = new System.Drawing.Size(702, 55);
            Panel5.TabIndex = 0;
            // 
            // HedderLabel
            // 
            HedderLabel.Font = new System.Drawing.Font("Arial", 18.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            HedderLabel.ForeColor = System.Drawing.Color.Black;
            HedderLabel.Location = new System.Drawing.Point(16, 14);
            HedderLabel.Name = "HedderLabel";
            HedderLabel.Size = new System.Drawing.Size(243, 25);
            HedderLabel.TabIndex = 449;
            HedderLabel.Text = "Financial Statements";
            HedderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            HedderLabel.Visible = false;
            // 
            // Panel12
            // 
            Panel12.BackColor = System.Drawing.Color.White;
            Panel12.Dock = System.Windows.Forms.DockStyle.Left;
            Panel12.Location = new System.Drawing.Point(0, 0);
            Panel12.Name = "Panel12";
            Panel12.Size = new System.Drawing.Size(10, 55);
            Panel12.TabIndex = 448;
            // 
            // Panel3
            // 
            Panel3.Controls.Add(PictureBox1);
            Panel3.Controls.Add(TabControl1);
            Panel3.Dock = System.Windows.Forms.DockStyle.Fill;
            Panel3.Location = new System.Drawing.Point(273, 55);
            Panel3.Name = "Panel3";
            Panel3.Size = new System.Drawing.Size(1023, 614);
            Panel3.TabIndex = 524;
            // 
            // PictureBox1
            // 
            PictureBox1.Image = (System.Drawing.Image)resources.GetObject("PictureBox1.Image");
            PictureBox1.Location = new System.Drawing.Point(4, 31);
            PictureBox1.Name = "PictureBox1";
            PictureBox1.Size = new System.Drawing.Size(1019, 583);
            PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage;
            PictureBox1.TabIndex = 523;
            PictureBox1.TabStop = false;
            // 
            // PandL
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6.0F, 13.0F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackColor = System.Drawing.Color.White;
            ClientSize = new System.Drawing.Size(1296, 669);
            Controls.Add(Panel3);
            Controls.Add(Panel2);
            Controls.Add(TableLayoutPanel1);
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
            Name = "PandL";
            Text = "Financial Statements";
            WindowState = System.Windows.Forms.FormWindowState.Maximized;
            TableLayoutPanel1.ResumeLayout(false);
            Panel8.ResumeLayout(false);
            Panel8.PerformLayout();
            GroupBox1.ResumeLayout(false);
            GroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)ItemHeadTblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)DordaFenDBDataSet).EndInit();
            Panel1.ResumeLayout(false);
            Panel1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)LedgerHeadTblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)AccountGroupHeadDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)AccountGroupHeadBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)PhysicalInventoryRegisterBindingSource).EndInit();
            Panel4.ResumeLayout(false);
            Panel4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)BranchHeadTblBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)TradingAccountBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)PandLAccountBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)BalanceSheetLiabilitiesBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)BalanceSheetAssetsBindingSource).EndInit();
            TabControl1.ResumeLayout(false);
            TabPage1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)TradingAccountDataGridView).EndInit();
            TabPage2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)PandLAccountDataGridView).EndInit();
            TabPage3.ResumeLayout(false);
            TableLayoutPanel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)BalanceSheetLiabilitiesDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)BalanceSheetAssetsDataGridView).EndInit();
            Panel2.ResumeLayout(false);
            Panel9.ResumeLayout(false);
            Panel9.PerformLayout();
            Panel10.ResumeLayout(false);
            Panel5.ResumeLayout(false);
            Panel3.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)PictureBox1).EndInit();
            ResumeLayout(false);
        }
    }
}
