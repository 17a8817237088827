Partial Class PandL
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim linetotalasset As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim ClossingStockAmountLabel As System.Windows.Forms.Label
        Dim OpeningStockAmountLabel As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PandL))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.StockValuePic = New System.Windows.Forms.Button()
        Me.closingout = New System.Windows.Forms.Button()
        Me.closingin = New System.Windows.Forms.Button()
        Me.closingload = New System.Windows.Forms.Button()
        Me.ItemHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.ItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemBarcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemAvailableQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCategory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemManufacturer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemRack = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemStockValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemReOrderLevel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReOrderCalc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockOUT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemTAXClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.openingout = New System.Windows.Forms.Button()
        Me.openingin = New System.Windows.Forms.Button()
        Me.openingstkbtn = New System.Windows.Forms.Button()
        Me.OldDate = New System.Windows.Forms.DateTimePicker()
        Me.OpeningstkLastDate = New System.Windows.Forms.DateTimePicker()
        Me.ClosingStk = New System.Windows.Forms.TextBox()
        Me.OpeningStk = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BDTotal = New System.Windows.Forms.TextBox()
        Me.BALTotAsset = New System.Windows.Forms.TextBox()
        Me.BALTotalLiability = New System.Windows.Forms.TextBox()
        Me.CapitalBtn = New System.Windows.Forms.Button()
        Me.BSProfit = New System.Windows.Forms.Button()
        Me.BSAssets = New System.Windows.Forms.Button()
        Me.lieblinetot = New System.Windows.Forms.TextBox()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.LedgerUnder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedLedgerType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalDebit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalCredit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedStatementBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreviousPeriodDR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreviousPeriodCR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreviousPeriodTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.totaltemptxt = New System.Windows.Forms.TextBox()
        Me.tempans2 = New System.Windows.Forms.TextBox()
        Me.TotalLiabilityTxt = New System.Windows.Forms.TextBox()
        Me.CurrentLiabilityTxt = New System.Windows.Forms.TextBox()
        Me.OpenignLiabilityTxt = New System.Windows.Forms.TextBox()
        Me.BSLiabilities = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpeningDt = New System.Windows.Forms.DateTimePicker()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.OneDayBefore = New System.Windows.Forms.DateTimePicker()
        Me.bal2 = New System.Windows.Forms.TextBox()
        Me.cr2 = New System.Windows.Forms.TextBox()
        Me.dr2 = New System.Windows.Forms.TextBox()
        Me.TotalIndirectExt = New System.Windows.Forms.TextBox()
        Me.IndirectExt = New System.Windows.Forms.Button()
        Me.IndirectIncomeTxt = New System.Windows.Forms.TextBox()
        Me.IndirectIncomeBtn = New System.Windows.Forms.Button()
        Me.baltoal = New System.Windows.Forms.TextBox()
        Me.crtotal = New System.Windows.Forms.TextBox()
        Me.drtotal = New System.Windows.Forms.TextBox()
        Me.tempanstxtt = New System.Windows.Forms.TextBox()
        Me.TotalDirectExp = New System.Windows.Forms.TextBox()
        Me.directexpcalc = New System.Windows.Forms.Button()
        Me.AccountGroupHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountGroupHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DirectIncomeBtn = New System.Windows.Forms.Button()
        Me.DirectIncomeTxt = New System.Windows.Forms.TextBox()
        Me.NetPurchaseTxt = New System.Windows.Forms.TextBox()
        Me.purchaseRtnTxt = New System.Windows.Forms.TextBox()
        Me.PurchaseTxt = New System.Windows.Forms.TextBox()
        Me.SalesBtn = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SalesRtnTxt = New System.Windows.Forms.TextBox()
        Me.SalesTxt = New System.Windows.Forms.TextBox()
        Me.AddOpeningStock = New System.Windows.Forms.Button()
        Me.ClossingStockAmountTextBox = New System.Windows.Forms.TextBox()
        Me.PhysicalInventoryRegisterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpeningStockAmountTextBox = New System.Windows.Forms.TextBox()
        Me.CalculateBtn = New System.Windows.Forms.Button()
        Me.CrBtn = New System.Windows.Forms.Button()
        Me.Drbtn = New System.Windows.Forms.Button()
        Me.OPeningStockTxt = New System.Windows.Forms.TextBox()
        Me.ClossingStockTxt = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.StockValueCmb = New System.Windows.Forms.ComboBox()
        Me.AllCheck = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BranchCombo = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShowBttnn = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.StartDate = New System.Windows.Forms.DateTimePicker()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.EndDate = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.PhysicalInventoryRegisterTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.PhysicalInventoryRegisterTableAdapter()
        Me.TradingAccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TradingAccountTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TradingAccountTableAdapter()
        Me.AccountGroupHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.AccountGroupHeadTableAdapter()
        Me.PandLAccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PandLAccountTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.PandLAccountTableAdapter()
        Me.BalanceSheetLiabilitiesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BalanceSheetLiabilitiesTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BalanceSheetLiabilitiesTableAdapter()
        Me.BalanceSheetAssetsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BalanceSheetAssetsTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BalanceSheetAssetsTableAdapter()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TradingAccountDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PandLAccountDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.BalanceSheetLiabilitiesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BLNetTotalLi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalanceSheetAssetsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BLNetTotalAs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.HedderLabel = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Label23 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        linetotalasset = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        ClossingStockAmountLabel = New System.Windows.Forms.Label()
        OpeningStockAmountLabel = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountGroupHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountGroupHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhysicalInventoryRegisterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TradingAccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PandLAccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BalanceSheetLiabilitiesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BalanceSheetAssetsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.TradingAccountDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PandLAccountDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.BalanceSheetLiabilitiesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BalanceSheetAssetsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(160, 541)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(60, 13)
        Label23.TabIndex = 558
        Label23.Text = "TotalBSVal"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(153, 517)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(80, 13)
        Label24.TabIndex = 556
        Label24.Text = "BAL TotalAsset"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(147, 492)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(74, 13)
        Label25.TabIndex = 554
        Label25.Text = "BAL TotalLiab"
        '
        'linetotalasset
        '
        linetotalasset.AutoSize = True
        linetotalasset.Location = New System.Drawing.Point(574, 241)
        linetotalasset.Name = "linetotalasset"
        linetotalasset.Size = New System.Drawing.Size(71, 13)
        linetotalasset.TabIndex = 549
        linetotalasset.Text = "line tot liability"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(589, 214)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(50, 13)
        Label22.TabIndex = 547
        Label22.Text = "totaltemp"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(589, 188)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(53, 13)
        Label21.TabIndex = 545
        Label21.Text = "tempans2"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(403, 260)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(68, 13)
        Label18.TabIndex = 543
        Label18.Text = "Total Liability"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(396, 236)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(75, 13)
        Label19.TabIndex = 541
        Label19.Text = "CurrentLiability"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(390, 211)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(81, 13)
        Label20.TabIndex = 539
        Label20.Text = "OpeningLiability"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(802, 260)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(21, 13)
        Label15.TabIndex = 532
        Label15.Text = "bal"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(802, 238)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(16, 13)
        Label16.TabIndex = 530
        Label16.Text = "cr"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(802, 208)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(16, 13)
        Label17.TabIndex = 528
        Label17.Text = "dr"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(780, 182)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(77, 13)
        Label14.TabIndex = 526
        Label14.Text = "IndirectIncome"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(780, 151)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(77, 13)
        Label13.TabIndex = 523
        Label13.Text = "IndirectIncome"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(830, 65)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(21, 13)
        Label10.TabIndex = 520
        Label10.Text = "bal"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(830, 43)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(16, 13)
        Label11.TabIndex = 518
        Label11.Text = "cr"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(830, 13)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(16, 13)
        Label12.TabIndex = 516
        Label12.Text = "dr"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(589, 162)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(47, 13)
        Label9.TabIndex = 514
        Label9.Text = "tempans"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(635, 39)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(56, 13)
        Label8.TabIndex = 512
        Label8.Text = "Direct Exp"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(616, 14)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(75, 13)
        Label7.TabIndex = 508
        Label7.Text = "DirectIncomes"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(434, 66)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(72, 13)
        Label4.TabIndex = 506
        Label4.Text = "Net Purchase"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(454, 39)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(38, 13)
        Label5.TabIndex = 504
        Label5.Text = "Pur rtn"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(454, 13)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(52, 13)
        Label6.TabIndex = 502
        Label6.Text = "Purchase"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(264, 66)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(50, 13)
        Label3.TabIndex = 499
        Label3.Text = "NetSales"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(264, 39)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(50, 13)
        Label2.TabIndex = 497
        Label2.Text = "SalesRtn"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(281, 13)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(33, 13)
        Label1.TabIndex = 495
        Label1.Text = "Sales"
        '
        'ClossingStockAmountLabel
        '
        ClossingStockAmountLabel.AutoSize = True
        ClossingStockAmountLabel.Location = New System.Drawing.Point(4, 40)
        ClossingStockAmountLabel.Name = "ClossingStockAmountLabel"
        ClossingStockAmountLabel.Size = New System.Drawing.Size(119, 13)
        ClossingStockAmountLabel.TabIndex = 491
        ClossingStockAmountLabel.Text = "Clossing Stock Amount:"
        '
        'OpeningStockAmountLabel
        '
        OpeningStockAmountLabel.AutoSize = True
        OpeningStockAmountLabel.Location = New System.Drawing.Point(3, 17)
        OpeningStockAmountLabel.Name = "OpeningStockAmountLabel"
        OpeningStockAmountLabel.Size = New System.Drawing.Size(120, 13)
        OpeningStockAmountLabel.TabIndex = 490
        OpeningStockAmountLabel.Text = "Opening Stock Amount:"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(114, 125)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(119, 13)
        Label26.TabIndex = 531
        Label26.Text = "Clossing Stock Amount:"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(113, 102)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(120, 13)
        Label27.TabIndex = 530
        Label27.Text = "Opening Stock Amount:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 22.27205!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 41.10613!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 36.7713!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(273, 669)
        Me.TableLayoutPanel1.TabIndex = 486
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.GroupBox1)
        Me.Panel8.Controls.Add(Me.Panel1)
        Me.Panel8.Controls.Add(Me.OPeningStockTxt)
        Me.Panel8.Controls.Add(Label26)
        Me.Panel8.Controls.Add(Me.ClossingStockTxt)
        Me.Panel8.Controls.Add(Label27)
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(40, 28)
        Me.Panel8.TabIndex = 532
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.StockValuePic)
        Me.GroupBox1.Controls.Add(Me.closingout)
        Me.GroupBox1.Controls.Add(Me.closingin)
        Me.GroupBox1.Controls.Add(Me.closingload)
        Me.GroupBox1.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.GroupBox1.Controls.Add(Me.openingout)
        Me.GroupBox1.Controls.Add(Me.openingin)
        Me.GroupBox1.Controls.Add(Me.openingstkbtn)
        Me.GroupBox1.Controls.Add(Me.OldDate)
        Me.GroupBox1.Controls.Add(Me.OpeningstkLastDate)
        Me.GroupBox1.Controls.Add(Me.ClosingStk)
        Me.GroupBox1.Controls.Add(Me.OpeningStk)
        Me.GroupBox1.Location = New System.Drawing.Point(79, 159)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(90, 17)
        Me.GroupBox1.TabIndex = 526
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "StockValue"
        '
        'StockValuePic
        '
        Me.StockValuePic.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StockValuePic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StockValuePic.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.StockValuePic.FlatAppearance.BorderSize = 0
        Me.StockValuePic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.StockValuePic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.StockValuePic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StockValuePic.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockValuePic.ForeColor = System.Drawing.Color.White
        Me.StockValuePic.Location = New System.Drawing.Point(447, 44)
        Me.StockValuePic.Name = "StockValuePic"
        Me.StockValuePic.Size = New System.Drawing.Size(131, 35)
        Me.StockValuePic.TabIndex = 526
        Me.StockValuePic.Text = "StockPic"
        Me.StockValuePic.UseVisualStyleBackColor = False
        '
        'closingout
        '
        Me.closingout.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.closingout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.closingout.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.closingout.FlatAppearance.BorderSize = 0
        Me.closingout.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.closingout.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.closingout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closingout.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closingout.ForeColor = System.Drawing.Color.White
        Me.closingout.Location = New System.Drawing.Point(362, 144)
        Me.closingout.Name = "closingout"
        Me.closingout.Size = New System.Drawing.Size(83, 28)
        Me.closingout.TabIndex = 500
        Me.closingout.Text = "Out"
        Me.closingout.UseVisualStyleBackColor = False
        '
        'closingin
        '
        Me.closingin.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.closingin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.closingin.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.closingin.FlatAppearance.BorderSize = 0
        Me.closingin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.closingin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.closingin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closingin.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closingin.ForeColor = System.Drawing.Color.White
        Me.closingin.Location = New System.Drawing.Point(273, 144)
        Me.closingin.Name = "closingin"
        Me.closingin.Size = New System.Drawing.Size(83, 28)
        Me.closingin.TabIndex = 499
        Me.closingin.Text = "in"
        Me.closingin.UseVisualStyleBackColor = False
        '
        'closingload
        '
        Me.closingload.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.closingload.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.closingload.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.closingload.FlatAppearance.BorderSize = 0
        Me.closingload.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.closingload.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.closingload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closingload.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closingload.ForeColor = System.Drawing.Color.White
        Me.closingload.Location = New System.Drawing.Point(273, 178)
        Me.closingload.Name = "closingload"
        Me.closingload.Size = New System.Drawing.Size(172, 35)
        Me.closingload.TabIndex = 498
        Me.closingload.Text = "Load Report"
        Me.closingload.UseVisualStyleBackColor = False
        '
        'ItemHeadTblDataGridView
        '
        Me.ItemHeadTblDataGridView.AllowUserToAddRows = False
        Me.ItemHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.ItemHeadTblDataGridView.AutoGenerateColumns = False
        Me.ItemHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ItemHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ItemHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemName, Me.ItemCode, Me.ItemBarcode, Me.ItemAvailableQty, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.ItemCategory, Me.ItemManufacturer, Me.ItemRack, Me.ItemStockValue, Me.ItemReOrderLevel, Me.ReOrderCalc, Me.StockIN, Me.StockOUT, Me.ItemTAXClass, Me.ItemMode})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(71, 223)
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        Me.ItemHeadTblDataGridView.ReadOnly = True
        Me.ItemHeadTblDataGridView.RowHeadersVisible = False
        Me.ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(449, 169)
        Me.ItemHeadTblDataGridView.TabIndex = 497
        '
        'ItemName
        '
        Me.ItemName.DataPropertyName = "ItemName"
        Me.ItemName.HeaderText = "ItemName"
        Me.ItemName.Name = "ItemName"
        Me.ItemName.ReadOnly = True
        Me.ItemName.Width = 120
        '
        'ItemCode
        '
        Me.ItemCode.DataPropertyName = "ItemCode"
        Me.ItemCode.HeaderText = "ItemCode"
        Me.ItemCode.Name = "ItemCode"
        Me.ItemCode.ReadOnly = True
        '
        'ItemBarcode
        '
        Me.ItemBarcode.DataPropertyName = "ItemBarcode"
        Me.ItemBarcode.HeaderText = "ItemBarcode"
        Me.ItemBarcode.Name = "ItemBarcode"
        Me.ItemBarcode.ReadOnly = True
        Me.ItemBarcode.Width = 80
        '
        'ItemAvailableQty
        '
        Me.ItemAvailableQty.DataPropertyName = "ItemAvailableQty"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ItemAvailableQty.DefaultCellStyle = DataGridViewCellStyle2
        Me.ItemAvailableQty.HeaderText = "Qty"
        Me.ItemAvailableQty.Name = "ItemAvailableQty"
        Me.ItemAvailableQty.ReadOnly = True
        Me.ItemAvailableQty.Width = 70
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ItemUnit"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ItemCostRate"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn25.HeaderText = "Cost Rate"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 70
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "ItemSaleRate"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn26.HeaderText = "Sale Rate"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 70
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "ItemWholesaleRate"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn27.HeaderText = "Wh Rate"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 70
        '
        'ItemCategory
        '
        Me.ItemCategory.DataPropertyName = "ItemCategory"
        Me.ItemCategory.HeaderText = "Category"
        Me.ItemCategory.Name = "ItemCategory"
        Me.ItemCategory.ReadOnly = True
        Me.ItemCategory.Width = 80
        '
        'ItemManufacturer
        '
        Me.ItemManufacturer.DataPropertyName = "ItemManufacturer"
        Me.ItemManufacturer.HeaderText = "Manufacturer"
        Me.ItemManufacturer.Name = "ItemManufacturer"
        Me.ItemManufacturer.ReadOnly = True
        Me.ItemManufacturer.Width = 80
        '
        'ItemRack
        '
        Me.ItemRack.DataPropertyName = "ItemRack"
        Me.ItemRack.HeaderText = "Rack"
        Me.ItemRack.Name = "ItemRack"
        Me.ItemRack.ReadOnly = True
        Me.ItemRack.Width = 60
        '
        'ItemStockValue
        '
        Me.ItemStockValue.DataPropertyName = "ItemStockValue"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.ItemStockValue.DefaultCellStyle = DataGridViewCellStyle6
        Me.ItemStockValue.HeaderText = "Stock Value"
        Me.ItemStockValue.Name = "ItemStockValue"
        Me.ItemStockValue.ReadOnly = True
        Me.ItemStockValue.Width = 80
        '
        'ItemReOrderLevel
        '
        Me.ItemReOrderLevel.DataPropertyName = "ItemReOrderLevel"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.ItemReOrderLevel.DefaultCellStyle = DataGridViewCellStyle7
        Me.ItemReOrderLevel.HeaderText = "Re Order Level"
        Me.ItemReOrderLevel.Name = "ItemReOrderLevel"
        Me.ItemReOrderLevel.ReadOnly = True
        '
        'ReOrderCalc
        '
        Me.ReOrderCalc.DataPropertyName = "ReOrderCalc"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ReOrderCalc.DefaultCellStyle = DataGridViewCellStyle8
        Me.ReOrderCalc.HeaderText = "ReOrderCalc"
        Me.ReOrderCalc.Name = "ReOrderCalc"
        Me.ReOrderCalc.ReadOnly = True
        Me.ReOrderCalc.Visible = False
        '
        'StockIN
        '
        Me.StockIN.DataPropertyName = "StockIN"
        Me.StockIN.HeaderText = "StockIN"
        Me.StockIN.Name = "StockIN"
        Me.StockIN.ReadOnly = True
        Me.StockIN.Visible = False
        '
        'StockOUT
        '
        Me.StockOUT.DataPropertyName = "StockOUT"
        Me.StockOUT.HeaderText = "StockOUT"
        Me.StockOUT.Name = "StockOUT"
        Me.StockOUT.ReadOnly = True
        Me.StockOUT.Visible = False
        '
        'ItemTAXClass
        '
        Me.ItemTAXClass.DataPropertyName = "ItemTAXClass"
        Me.ItemTAXClass.HeaderText = "TaxClass / HSN"
        Me.ItemTAXClass.Name = "ItemTAXClass"
        Me.ItemTAXClass.ReadOnly = True
        '
        'ItemMode
        '
        Me.ItemMode.DataPropertyName = "ItemMode"
        Me.ItemMode.HeaderText = "Mode"
        Me.ItemMode.Name = "ItemMode"
        Me.ItemMode.ReadOnly = True
        '
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'openingout
        '
        Me.openingout.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.openingout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.openingout.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.openingout.FlatAppearance.BorderSize = 0
        Me.openingout.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.openingout.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.openingout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.openingout.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.openingout.ForeColor = System.Drawing.Color.White
        Me.openingout.Location = New System.Drawing.Point(160, 144)
        Me.openingout.Name = "openingout"
        Me.openingout.Size = New System.Drawing.Size(83, 28)
        Me.openingout.TabIndex = 496
        Me.openingout.Text = "Out"
        Me.openingout.UseVisualStyleBackColor = False
        '
        'openingin
        '
        Me.openingin.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.openingin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.openingin.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.openingin.FlatAppearance.BorderSize = 0
        Me.openingin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.openingin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.openingin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.openingin.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.openingin.ForeColor = System.Drawing.Color.White
        Me.openingin.Location = New System.Drawing.Point(71, 144)
        Me.openingin.Name = "openingin"
        Me.openingin.Size = New System.Drawing.Size(83, 28)
        Me.openingin.TabIndex = 495
        Me.openingin.Text = "in"
        Me.openingin.UseVisualStyleBackColor = False
        '
        'openingstkbtn
        '
        Me.openingstkbtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.openingstkbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.openingstkbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.openingstkbtn.FlatAppearance.BorderSize = 0
        Me.openingstkbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.openingstkbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.openingstkbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.openingstkbtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.openingstkbtn.ForeColor = System.Drawing.Color.White
        Me.openingstkbtn.Location = New System.Drawing.Point(71, 178)
        Me.openingstkbtn.Name = "openingstkbtn"
        Me.openingstkbtn.Size = New System.Drawing.Size(172, 35)
        Me.openingstkbtn.TabIndex = 494
        Me.openingstkbtn.Text = "Load Report"
        Me.openingstkbtn.UseVisualStyleBackColor = False
        '
        'OldDate
        '
        Me.OldDate.Enabled = False
        Me.OldDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OldDate.Location = New System.Drawing.Point(71, 74)
        Me.OldDate.Name = "OldDate"
        Me.OldDate.Size = New System.Drawing.Size(94, 20)
        Me.OldDate.TabIndex = 493
        Me.OldDate.Value = New Date(1800, 5, 20, 12, 56, 0, 0)
        '
        'OpeningstkLastDate
        '
        Me.OpeningstkLastDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OpeningstkLastDate.Location = New System.Drawing.Point(71, 100)
        Me.OpeningstkLastDate.Name = "OpeningstkLastDate"
        Me.OpeningstkLastDate.Size = New System.Drawing.Size(97, 20)
        Me.OpeningstkLastDate.TabIndex = 492
        '
        'ClosingStk
        '
        Me.ClosingStk.Location = New System.Drawing.Point(71, 48)
        Me.ClosingStk.Name = "ClosingStk"
        Me.ClosingStk.Size = New System.Drawing.Size(100, 20)
        Me.ClosingStk.TabIndex = 491
        '
        'OpeningStk
        '
        Me.OpeningStk.Location = New System.Drawing.Point(71, 22)
        Me.OpeningStk.Name = "OpeningStk"
        Me.OpeningStk.Size = New System.Drawing.Size(100, 20)
        Me.OpeningStk.TabIndex = 490
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Label23)
        Me.Panel1.Controls.Add(Me.BDTotal)
        Me.Panel1.Controls.Add(Label24)
        Me.Panel1.Controls.Add(Me.BALTotAsset)
        Me.Panel1.Controls.Add(Label25)
        Me.Panel1.Controls.Add(Me.BALTotalLiability)
        Me.Panel1.Controls.Add(Me.CapitalBtn)
        Me.Panel1.Controls.Add(Me.BSProfit)
        Me.Panel1.Controls.Add(Me.BSAssets)
        Me.Panel1.Controls.Add(linetotalasset)
        Me.Panel1.Controls.Add(Me.lieblinetot)
        Me.Panel1.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.Panel1.Controls.Add(Label22)
        Me.Panel1.Controls.Add(Me.totaltemptxt)
        Me.Panel1.Controls.Add(Label21)
        Me.Panel1.Controls.Add(Me.tempans2)
        Me.Panel1.Controls.Add(Label18)
        Me.Panel1.Controls.Add(Me.TotalLiabilityTxt)
        Me.Panel1.Controls.Add(Label19)
        Me.Panel1.Controls.Add(Me.CurrentLiabilityTxt)
        Me.Panel1.Controls.Add(Label20)
        Me.Panel1.Controls.Add(Me.OpenignLiabilityTxt)
        Me.Panel1.Controls.Add(Me.BSLiabilities)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.OpeningDt)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.OneDayBefore)
        Me.Panel1.Controls.Add(Label15)
        Me.Panel1.Controls.Add(Me.bal2)
        Me.Panel1.Controls.Add(Label16)
        Me.Panel1.Controls.Add(Me.cr2)
        Me.Panel1.Controls.Add(Label17)
        Me.Panel1.Controls.Add(Me.dr2)
        Me.Panel1.Controls.Add(Label14)
        Me.Panel1.Controls.Add(Me.TotalIndirectExt)
        Me.Panel1.Controls.Add(Me.IndirectExt)
        Me.Panel1.Controls.Add(Label13)
        Me.Panel1.Controls.Add(Me.IndirectIncomeTxt)
        Me.Panel1.Controls.Add(Me.IndirectIncomeBtn)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Controls.Add(Me.baltoal)
        Me.Panel1.Controls.Add(Label11)
        Me.Panel1.Controls.Add(Me.crtotal)
        Me.Panel1.Controls.Add(Label12)
        Me.Panel1.Controls.Add(Me.drtotal)
        Me.Panel1.Controls.Add(Label9)
        Me.Panel1.Controls.Add(Me.tempanstxtt)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(Me.TotalDirectExp)
        Me.Panel1.Controls.Add(Me.directexpcalc)
        Me.Panel1.Controls.Add(Me.AccountGroupHeadDataGridView)
        Me.Panel1.Controls.Add(Me.DirectIncomeBtn)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Me.DirectIncomeTxt)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Me.NetPurchaseTxt)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Me.purchaseRtnTxt)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Me.PurchaseTxt)
        Me.Panel1.Controls.Add(Me.SalesBtn)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Me.SalesRtnTxt)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.SalesTxt)
        Me.Panel1.Controls.Add(Me.AddOpeningStock)
        Me.Panel1.Controls.Add(ClossingStockAmountLabel)
        Me.Panel1.Controls.Add(Me.ClossingStockAmountTextBox)
        Me.Panel1.Controls.Add(OpeningStockAmountLabel)
        Me.Panel1.Controls.Add(Me.OpeningStockAmountTextBox)
        Me.Panel1.Controls.Add(Me.CalculateBtn)
        Me.Panel1.Controls.Add(Me.CrBtn)
        Me.Panel1.Controls.Add(Me.Drbtn)
        Me.Panel1.Location = New System.Drawing.Point(135, 118)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(812, 310)
        Me.Panel1.TabIndex = 527
        '
        'BDTotal
        '
        Me.BDTotal.Location = New System.Drawing.Point(234, 538)
        Me.BDTotal.Name = "BDTotal"
        Me.BDTotal.Size = New System.Drawing.Size(100, 20)
        Me.BDTotal.TabIndex = 557
        '
        'BALTotAsset
        '
        Me.BALTotAsset.Location = New System.Drawing.Point(234, 515)
        Me.BALTotAsset.Name = "BALTotAsset"
        Me.BALTotAsset.Size = New System.Drawing.Size(100, 20)
        Me.BALTotAsset.TabIndex = 555
        '
        'BALTotalLiability
        '
        Me.BALTotalLiability.Location = New System.Drawing.Point(234, 489)
        Me.BALTotalLiability.Name = "BALTotalLiability"
        Me.BALTotalLiability.Size = New System.Drawing.Size(100, 20)
        Me.BALTotalLiability.TabIndex = 553
        '
        'CapitalBtn
        '
        Me.CapitalBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CapitalBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CapitalBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CapitalBtn.FlatAppearance.BorderSize = 0
        Me.CapitalBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CapitalBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CapitalBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CapitalBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CapitalBtn.ForeColor = System.Drawing.Color.White
        Me.CapitalBtn.Location = New System.Drawing.Point(131, 174)
        Me.CapitalBtn.Name = "CapitalBtn"
        Me.CapitalBtn.Size = New System.Drawing.Size(110, 28)
        Me.CapitalBtn.TabIndex = 552
        Me.CapitalBtn.Text = "Capital"
        Me.CapitalBtn.UseVisualStyleBackColor = False
        '
        'BSProfit
        '
        Me.BSProfit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BSProfit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BSProfit.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BSProfit.FlatAppearance.BorderSize = 0
        Me.BSProfit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.BSProfit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.BSProfit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BSProfit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.BSProfit.ForeColor = System.Drawing.Color.White
        Me.BSProfit.Location = New System.Drawing.Point(457, 174)
        Me.BSProfit.Name = "BSProfit"
        Me.BSProfit.Size = New System.Drawing.Size(95, 28)
        Me.BSProfit.TabIndex = 551
        Me.BSProfit.Text = "BS Profit"
        Me.BSProfit.UseVisualStyleBackColor = False
        '
        'BSAssets
        '
        Me.BSAssets.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BSAssets.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BSAssets.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BSAssets.FlatAppearance.BorderSize = 0
        Me.BSAssets.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.BSAssets.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.BSAssets.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BSAssets.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.BSAssets.ForeColor = System.Drawing.Color.White
        Me.BSAssets.Location = New System.Drawing.Point(359, 174)
        Me.BSAssets.Name = "BSAssets"
        Me.BSAssets.Size = New System.Drawing.Size(92, 28)
        Me.BSAssets.TabIndex = 550
        Me.BSAssets.Text = "BS Assets"
        Me.BSAssets.UseVisualStyleBackColor = False
        '
        'lieblinetot
        '
        Me.lieblinetot.Location = New System.Drawing.Point(651, 238)
        Me.lieblinetot.Name = "lieblinetot"
        Me.lieblinetot.Size = New System.Drawing.Size(100, 20)
        Me.lieblinetot.TabIndex = 548
        '
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.Color.Silver
        Me.LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LedgerUnder, Me.LedLedgerType, Me.DataGridViewTextBoxColumn12, Me.TotalDebit, Me.TotalCredit, Me.LedStatementBalance, Me.PreviousPeriodDR, Me.PreviousPeriodCR, Me.PreviousPeriodTotal})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(37, 294)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.RowHeadersWidth = 51
        Me.LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(786, 164)
        Me.LedgerHeadTblDataGridView.TabIndex = 487
        '
        'LedgerUnder
        '
        Me.LedgerUnder.DataPropertyName = "LedgerUnder"
        Me.LedgerUnder.HeaderText = "Under"
        Me.LedgerUnder.MinimumWidth = 6
        Me.LedgerUnder.Name = "LedgerUnder"
        Me.LedgerUnder.ReadOnly = True
        Me.LedgerUnder.Width = 125
        '
        'LedLedgerType
        '
        Me.LedLedgerType.DataPropertyName = "LedLedgerType"
        Me.LedLedgerType.HeaderText = "Group"
        Me.LedLedgerType.MinimumWidth = 6
        Me.LedLedgerType.Name = "LedLedgerType"
        Me.LedLedgerType.ReadOnly = True
        Me.LedLedgerType.Width = 80
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn12.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 150
        '
        'TotalDebit
        '
        Me.TotalDebit.DataPropertyName = "TotalDebit"
        Me.TotalDebit.HeaderText = "TotalDebit"
        Me.TotalDebit.MinimumWidth = 6
        Me.TotalDebit.Name = "TotalDebit"
        Me.TotalDebit.ReadOnly = True
        Me.TotalDebit.Width = 125
        '
        'TotalCredit
        '
        Me.TotalCredit.DataPropertyName = "TotalCredit"
        Me.TotalCredit.HeaderText = "TotalCredit"
        Me.TotalCredit.MinimumWidth = 6
        Me.TotalCredit.Name = "TotalCredit"
        Me.TotalCredit.ReadOnly = True
        Me.TotalCredit.Width = 125
        '
        'LedStatementBalance
        '
        Me.LedStatementBalance.DataPropertyName = "LedStatementBalance"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = "0"
        Me.LedStatementBalance.DefaultCellStyle = DataGridViewCellStyle10
        Me.LedStatementBalance.HeaderText = "5CurrentBal"
        Me.LedStatementBalance.MinimumWidth = 6
        Me.LedStatementBalance.Name = "LedStatementBalance"
        Me.LedStatementBalance.ReadOnly = True
        Me.LedStatementBalance.Width = 80
        '
        'PreviousPeriodDR
        '
        Me.PreviousPeriodDR.DataPropertyName = "PreviousPeriodDR"
        Me.PreviousPeriodDR.HeaderText = "OpeningDR"
        Me.PreviousPeriodDR.Name = "PreviousPeriodDR"
        Me.PreviousPeriodDR.ReadOnly = True
        '
        'PreviousPeriodCR
        '
        Me.PreviousPeriodCR.DataPropertyName = "PreviousPeriodCR"
        Me.PreviousPeriodCR.HeaderText = "OpeningCR"
        Me.PreviousPeriodCR.Name = "PreviousPeriodCR"
        Me.PreviousPeriodCR.ReadOnly = True
        '
        'PreviousPeriodTotal
        '
        Me.PreviousPeriodTotal.DataPropertyName = "PreviousPeriodTotal"
        Me.PreviousPeriodTotal.HeaderText = "8OpeningTotal"
        Me.PreviousPeriodTotal.Name = "PreviousPeriodTotal"
        Me.PreviousPeriodTotal.ReadOnly = True
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'totaltemptxt
        '
        Me.totaltemptxt.Location = New System.Drawing.Point(651, 211)
        Me.totaltemptxt.Name = "totaltemptxt"
        Me.totaltemptxt.Size = New System.Drawing.Size(100, 20)
        Me.totaltemptxt.TabIndex = 546
        '
        'tempans2
        '
        Me.tempans2.Location = New System.Drawing.Point(651, 185)
        Me.tempans2.Name = "tempans2"
        Me.tempans2.Size = New System.Drawing.Size(100, 20)
        Me.tempans2.TabIndex = 544
        '
        'TotalLiabilityTxt
        '
        Me.TotalLiabilityTxt.Location = New System.Drawing.Point(477, 257)
        Me.TotalLiabilityTxt.Name = "TotalLiabilityTxt"
        Me.TotalLiabilityTxt.Size = New System.Drawing.Size(100, 20)
        Me.TotalLiabilityTxt.TabIndex = 542
        '
        'CurrentLiabilityTxt
        '
        Me.CurrentLiabilityTxt.Location = New System.Drawing.Point(477, 234)
        Me.CurrentLiabilityTxt.Name = "CurrentLiabilityTxt"
        Me.CurrentLiabilityTxt.Size = New System.Drawing.Size(100, 20)
        Me.CurrentLiabilityTxt.TabIndex = 540
        '
        'OpenignLiabilityTxt
        '
        Me.OpenignLiabilityTxt.Location = New System.Drawing.Point(477, 208)
        Me.OpenignLiabilityTxt.Name = "OpenignLiabilityTxt"
        Me.OpenignLiabilityTxt.Size = New System.Drawing.Size(100, 20)
        Me.OpenignLiabilityTxt.TabIndex = 538
        '
        'BSLiabilities
        '
        Me.BSLiabilities.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BSLiabilities.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BSLiabilities.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BSLiabilities.FlatAppearance.BorderSize = 0
        Me.BSLiabilities.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.BSLiabilities.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.BSLiabilities.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BSLiabilities.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.BSLiabilities.ForeColor = System.Drawing.Color.White
        Me.BSLiabilities.Location = New System.Drawing.Point(247, 174)
        Me.BSLiabilities.Name = "BSLiabilities"
        Me.BSLiabilities.Size = New System.Drawing.Size(110, 28)
        Me.BSLiabilities.TabIndex = 537
        Me.BSLiabilities.Text = "BS Liabilities"
        Me.BSLiabilities.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(46, 230)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 20)
        Me.Button1.TabIndex = 535
        Me.Button1.Text = "openingDt"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'OpeningDt
        '
        Me.OpeningDt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OpeningDt.Location = New System.Drawing.Point(145, 230)
        Me.OpeningDt.Name = "OpeningDt"
        Me.OpeningDt.Size = New System.Drawing.Size(147, 20)
        Me.OpeningDt.TabIndex = 533
        Me.OpeningDt.Value = New Date(1800, 2, 10, 18, 0, 0, 0)
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(46, 256)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 20)
        Me.Button3.TabIndex = 536
        Me.Button3.Text = "OneDayBefore"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'OneDayBefore
        '
        Me.OneDayBefore.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OneDayBefore.Location = New System.Drawing.Point(145, 256)
        Me.OneDayBefore.Name = "OneDayBefore"
        Me.OneDayBefore.Size = New System.Drawing.Size(147, 20)
        Me.OneDayBefore.TabIndex = 534
        '
        'bal2
        '
        Me.bal2.Location = New System.Drawing.Point(833, 257)
        Me.bal2.Name = "bal2"
        Me.bal2.Size = New System.Drawing.Size(100, 20)
        Me.bal2.TabIndex = 531
        '
        'cr2
        '
        Me.cr2.Location = New System.Drawing.Point(833, 231)
        Me.cr2.Name = "cr2"
        Me.cr2.Size = New System.Drawing.Size(100, 20)
        Me.cr2.TabIndex = 529
        '
        'dr2
        '
        Me.dr2.Location = New System.Drawing.Point(833, 205)
        Me.dr2.Name = "dr2"
        Me.dr2.Size = New System.Drawing.Size(100, 20)
        Me.dr2.TabIndex = 527
        '
        'TotalIndirectExt
        '
        Me.TotalIndirectExt.Location = New System.Drawing.Point(861, 179)
        Me.TotalIndirectExt.Name = "TotalIndirectExt"
        Me.TotalIndirectExt.Size = New System.Drawing.Size(100, 20)
        Me.TotalIndirectExt.TabIndex = 525
        '
        'IndirectExt
        '
        Me.IndirectExt.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.IndirectExt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.IndirectExt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.IndirectExt.FlatAppearance.BorderSize = 0
        Me.IndirectExt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.IndirectExt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.IndirectExt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IndirectExt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.IndirectExt.ForeColor = System.Drawing.Color.White
        Me.IndirectExt.Location = New System.Drawing.Point(247, 136)
        Me.IndirectExt.Name = "IndirectExt"
        Me.IndirectExt.Size = New System.Drawing.Size(137, 28)
        Me.IndirectExt.TabIndex = 524
        Me.IndirectExt.Text = "In DirectExpenses"
        Me.IndirectExt.UseVisualStyleBackColor = False
        '
        'IndirectIncomeTxt
        '
        Me.IndirectIncomeTxt.Location = New System.Drawing.Point(861, 148)
        Me.IndirectIncomeTxt.Name = "IndirectIncomeTxt"
        Me.IndirectIncomeTxt.Size = New System.Drawing.Size(100, 20)
        Me.IndirectIncomeTxt.TabIndex = 522
        '
        'IndirectIncomeBtn
        '
        Me.IndirectIncomeBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.IndirectIncomeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.IndirectIncomeBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.IndirectIncomeBtn.FlatAppearance.BorderSize = 0
        Me.IndirectIncomeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.IndirectIncomeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.IndirectIncomeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IndirectIncomeBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.IndirectIncomeBtn.ForeColor = System.Drawing.Color.White
        Me.IndirectIncomeBtn.Location = New System.Drawing.Point(129, 136)
        Me.IndirectIncomeBtn.Name = "IndirectIncomeBtn"
        Me.IndirectIncomeBtn.Size = New System.Drawing.Size(112, 28)
        Me.IndirectIncomeBtn.TabIndex = 521
        Me.IndirectIncomeBtn.Text = "in DirectIncome"
        Me.IndirectIncomeBtn.UseVisualStyleBackColor = False
        '
        'baltoal
        '
        Me.baltoal.Location = New System.Drawing.Point(861, 62)
        Me.baltoal.Name = "baltoal"
        Me.baltoal.Size = New System.Drawing.Size(100, 20)
        Me.baltoal.TabIndex = 519
        '
        'crtotal
        '
        Me.crtotal.Location = New System.Drawing.Point(861, 36)
        Me.crtotal.Name = "crtotal"
        Me.crtotal.Size = New System.Drawing.Size(100, 20)
        Me.crtotal.TabIndex = 517
        '
        'drtotal
        '
        Me.drtotal.Location = New System.Drawing.Point(861, 10)
        Me.drtotal.Name = "drtotal"
        Me.drtotal.Size = New System.Drawing.Size(100, 20)
        Me.drtotal.TabIndex = 515
        '
        'tempanstxtt
        '
        Me.tempanstxtt.Location = New System.Drawing.Point(651, 159)
        Me.tempanstxtt.Name = "tempanstxtt"
        Me.tempanstxtt.Size = New System.Drawing.Size(100, 20)
        Me.tempanstxtt.TabIndex = 513
        '
        'TotalDirectExp
        '
        Me.TotalDirectExp.Location = New System.Drawing.Point(697, 37)
        Me.TotalDirectExp.Name = "TotalDirectExp"
        Me.TotalDirectExp.Size = New System.Drawing.Size(100, 20)
        Me.TotalDirectExp.TabIndex = 511
        '
        'directexpcalc
        '
        Me.directexpcalc.BackColor = System.Drawing.Color.Crimson
        Me.directexpcalc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.directexpcalc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.directexpcalc.FlatAppearance.BorderSize = 0
        Me.directexpcalc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.directexpcalc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.directexpcalc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.directexpcalc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.directexpcalc.ForeColor = System.Drawing.Color.White
        Me.directexpcalc.Location = New System.Drawing.Point(816, 102)
        Me.directexpcalc.Name = "directexpcalc"
        Me.directexpcalc.Size = New System.Drawing.Size(96, 28)
        Me.directexpcalc.TabIndex = 510
        Me.directexpcalc.Text = "dir ecp car"
        Me.directexpcalc.UseVisualStyleBackColor = False
        '
        'AccountGroupHeadDataGridView
        '
        Me.AccountGroupHeadDataGridView.AllowUserToAddRows = False
        Me.AccountGroupHeadDataGridView.AllowUserToDeleteRows = False
        Me.AccountGroupHeadDataGridView.AutoGenerateColumns = False
        Me.AccountGroupHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AccountGroupHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.AccountGroupHeadDataGridView.DataSource = Me.AccountGroupHeadBindingSource
        Me.AccountGroupHeadDataGridView.Location = New System.Drawing.Point(7, 58)
        Me.AccountGroupHeadDataGridView.Name = "AccountGroupHeadDataGridView"
        Me.AccountGroupHeadDataGridView.ReadOnly = True
        Me.AccountGroupHeadDataGridView.Size = New System.Drawing.Size(55, 106)
        Me.AccountGroupHeadDataGridView.TabIndex = 509
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "GroupName"
        Me.DataGridViewTextBoxColumn8.HeaderText = "GroupName"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "GrupUnder"
        Me.DataGridViewTextBoxColumn9.HeaderText = "GrupUnder"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'AccountGroupHeadBindingSource
        '
        Me.AccountGroupHeadBindingSource.DataMember = "AccountGroupHead"
        Me.AccountGroupHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DirectIncomeBtn
        '
        Me.DirectIncomeBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DirectIncomeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DirectIncomeBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DirectIncomeBtn.FlatAppearance.BorderSize = 0
        Me.DirectIncomeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DirectIncomeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DirectIncomeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DirectIncomeBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.DirectIncomeBtn.ForeColor = System.Drawing.Color.White
        Me.DirectIncomeBtn.Location = New System.Drawing.Point(709, 102)
        Me.DirectIncomeBtn.Name = "DirectIncomeBtn"
        Me.DirectIncomeBtn.Size = New System.Drawing.Size(101, 28)
        Me.DirectIncomeBtn.TabIndex = 509
        Me.DirectIncomeBtn.Text = "DirectIncome"
        Me.DirectIncomeBtn.UseVisualStyleBackColor = False
        '
        'DirectIncomeTxt
        '
        Me.DirectIncomeTxt.Location = New System.Drawing.Point(697, 11)
        Me.DirectIncomeTxt.Name = "DirectIncomeTxt"
        Me.DirectIncomeTxt.Size = New System.Drawing.Size(100, 20)
        Me.DirectIncomeTxt.TabIndex = 507
        '
        'NetPurchaseTxt
        '
        Me.NetPurchaseTxt.Location = New System.Drawing.Point(510, 62)
        Me.NetPurchaseTxt.Name = "NetPurchaseTxt"
        Me.NetPurchaseTxt.Size = New System.Drawing.Size(100, 20)
        Me.NetPurchaseTxt.TabIndex = 505
        '
        'purchaseRtnTxt
        '
        Me.purchaseRtnTxt.Location = New System.Drawing.Point(510, 36)
        Me.purchaseRtnTxt.Name = "purchaseRtnTxt"
        Me.purchaseRtnTxt.Size = New System.Drawing.Size(100, 20)
        Me.purchaseRtnTxt.TabIndex = 503
        '
        'PurchaseTxt
        '
        Me.PurchaseTxt.Location = New System.Drawing.Point(510, 10)
        Me.PurchaseTxt.Name = "PurchaseTxt"
        Me.PurchaseTxt.Size = New System.Drawing.Size(100, 20)
        Me.PurchaseTxt.TabIndex = 501
        '
        'SalesBtn
        '
        Me.SalesBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SalesBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SalesBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SalesBtn.FlatAppearance.BorderSize = 0
        Me.SalesBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SalesBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SalesBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SalesBtn.ForeColor = System.Drawing.Color.White
        Me.SalesBtn.Location = New System.Drawing.Point(541, 102)
        Me.SalesBtn.Name = "SalesBtn"
        Me.SalesBtn.Size = New System.Drawing.Size(162, 28)
        Me.SalesBtn.TabIndex = 500
        Me.SalesBtn.Text = "Sales and purchase"
        Me.SalesBtn.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(320, 62)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 498
        '
        'SalesRtnTxt
        '
        Me.SalesRtnTxt.Location = New System.Drawing.Point(320, 36)
        Me.SalesRtnTxt.Name = "SalesRtnTxt"
        Me.SalesRtnTxt.Size = New System.Drawing.Size(100, 20)
        Me.SalesRtnTxt.TabIndex = 496
        '
        'SalesTxt
        '
        Me.SalesTxt.Location = New System.Drawing.Point(320, 10)
        Me.SalesTxt.Name = "SalesTxt"
        Me.SalesTxt.Size = New System.Drawing.Size(100, 20)
        Me.SalesTxt.TabIndex = 494
        '
        'AddOpeningStock
        '
        Me.AddOpeningStock.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AddOpeningStock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddOpeningStock.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AddOpeningStock.FlatAppearance.BorderSize = 0
        Me.AddOpeningStock.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AddOpeningStock.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AddOpeningStock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddOpeningStock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.AddOpeningStock.ForeColor = System.Drawing.Color.White
        Me.AddOpeningStock.Location = New System.Drawing.Point(426, 102)
        Me.AddOpeningStock.Name = "AddOpeningStock"
        Me.AddOpeningStock.Size = New System.Drawing.Size(109, 28)
        Me.AddOpeningStock.TabIndex = 493
        Me.AddOpeningStock.Text = "OpStk"
        Me.AddOpeningStock.UseVisualStyleBackColor = False
        '
        'ClossingStockAmountTextBox
        '
        Me.ClossingStockAmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PhysicalInventoryRegisterBindingSource, "ClossingStockAmount", True))
        Me.ClossingStockAmountTextBox.Location = New System.Drawing.Point(129, 37)
        Me.ClossingStockAmountTextBox.Name = "ClossingStockAmountTextBox"
        Me.ClossingStockAmountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ClossingStockAmountTextBox.TabIndex = 492
        '
        'PhysicalInventoryRegisterBindingSource
        '
        Me.PhysicalInventoryRegisterBindingSource.DataMember = "PhysicalInventoryRegister"
        Me.PhysicalInventoryRegisterBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'OpeningStockAmountTextBox
        '
        Me.OpeningStockAmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PhysicalInventoryRegisterBindingSource, "OpeningStockAmount", True))
        Me.OpeningStockAmountTextBox.Location = New System.Drawing.Point(129, 14)
        Me.OpeningStockAmountTextBox.Name = "OpeningStockAmountTextBox"
        Me.OpeningStockAmountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OpeningStockAmountTextBox.TabIndex = 491
        '
        'CalculateBtn
        '
        Me.CalculateBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CalculateBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CalculateBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CalculateBtn.FlatAppearance.BorderSize = 0
        Me.CalculateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CalculateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CalculateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CalculateBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CalculateBtn.ForeColor = System.Drawing.Color.White
        Me.CalculateBtn.Location = New System.Drawing.Point(311, 102)
        Me.CalculateBtn.Name = "CalculateBtn"
        Me.CalculateBtn.Size = New System.Drawing.Size(109, 28)
        Me.CalculateBtn.TabIndex = 490
        Me.CalculateBtn.Text = "Calculate"
        Me.CalculateBtn.UseVisualStyleBackColor = False
        '
        'CrBtn
        '
        Me.CrBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CrBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CrBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CrBtn.FlatAppearance.BorderSize = 0
        Me.CrBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CrBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CrBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CrBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CrBtn.ForeColor = System.Drawing.Color.White
        Me.CrBtn.Location = New System.Drawing.Point(220, 102)
        Me.CrBtn.Name = "CrBtn"
        Me.CrBtn.Size = New System.Drawing.Size(85, 28)
        Me.CrBtn.TabIndex = 489
        Me.CrBtn.Text = "Cr"
        Me.CrBtn.UseVisualStyleBackColor = False
        '
        'Drbtn
        '
        Me.Drbtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Drbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Drbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Drbtn.FlatAppearance.BorderSize = 0
        Me.Drbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Drbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Drbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Drbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Drbtn.ForeColor = System.Drawing.Color.White
        Me.Drbtn.Location = New System.Drawing.Point(129, 102)
        Me.Drbtn.Name = "Drbtn"
        Me.Drbtn.Size = New System.Drawing.Size(85, 28)
        Me.Drbtn.TabIndex = 488
        Me.Drbtn.Text = "Dr"
        Me.Drbtn.UseVisualStyleBackColor = False
        '
        'OPeningStockTxt
        '
        Me.OPeningStockTxt.Location = New System.Drawing.Point(239, 99)
        Me.OPeningStockTxt.Name = "OPeningStockTxt"
        Me.OPeningStockTxt.Size = New System.Drawing.Size(100, 20)
        Me.OPeningStockTxt.TabIndex = 528
        '
        'ClossingStockTxt
        '
        Me.ClossingStockTxt.Location = New System.Drawing.Point(239, 125)
        Me.ClossingStockTxt.Name = "ClossingStockTxt"
        Me.ClossingStockTxt.Size = New System.Drawing.Size(100, 20)
        Me.ClossingStockTxt.TabIndex = 529
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RadioButton3)
        Me.Panel4.Controls.Add(Me.RadioButton2)
        Me.Panel4.Controls.Add(Me.RadioButton1)
        Me.Panel4.Controls.Add(Me.LinkLabel1)
        Me.Panel4.Controls.Add(Me.StockValueCmb)
        Me.Panel4.Controls.Add(Me.AllCheck)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.BranchCombo)
        Me.Panel4.Controls.Add(Me.ShowBttnn)
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Controls.Add(Me.StartDate)
        Me.Panel4.Controls.Add(Me.Button8)
        Me.Panel4.Controls.Add(Me.EndDate)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(3, 165)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(267, 254)
        Me.Panel4.TabIndex = 0
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(10, 67)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(233, 17)
        Me.RadioButton3.TabIndex = 460
        Me.RadioButton3.Text = "Physical Opening and System Closing Stock"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(10, 46)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(196, 17)
        Me.RadioButton2.TabIndex = 459
        Me.RadioButton2.Text = "Physical Opening and Closing Stock"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 24)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(191, 17)
        Me.RadioButton1.TabIndex = 458
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "System Opening and Closing Stock"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(220, 89)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(18, 20)
        Me.LinkLabel1.TabIndex = 457
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "+"
        Me.LinkLabel1.Visible = False
        '
        'StockValueCmb
        '
        Me.StockValueCmb.DataSource = Me.PhysicalInventoryRegisterBindingSource
        Me.StockValueCmb.DisplayMember = "Tittle"
        Me.StockValueCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StockValueCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.StockValueCmb.FormattingEnabled = True
        Me.StockValueCmb.Location = New System.Drawing.Point(9, 86)
        Me.StockValueCmb.Name = "StockValueCmb"
        Me.StockValueCmb.Size = New System.Drawing.Size(247, 26)
        Me.StockValueCmb.TabIndex = 456
        Me.StockValueCmb.Visible = False
        '
        'AllCheck
        '
        Me.AllCheck.AutoSize = True
        Me.AllCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AllCheck.ForeColor = System.Drawing.Color.White
        Me.AllCheck.Location = New System.Drawing.Point(73, 130)
        Me.AllCheck.Name = "AllCheck"
        Me.AllCheck.Size = New System.Drawing.Size(37, 17)
        Me.AllCheck.TabIndex = 450
        Me.AllCheck.Text = "All"
        Me.AllCheck.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(10, 125)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 26)
        Me.Button2.TabIndex = 451
        Me.Button2.Text = "Branch"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'BranchCombo
        '
        Me.BranchCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BranchCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BranchCombo.BackColor = System.Drawing.Color.White
        Me.BranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchCombo.ForeColor = System.Drawing.Color.Black
        Me.BranchCombo.FormattingEnabled = True
        Me.BranchCombo.Location = New System.Drawing.Point(109, 125)
        Me.BranchCombo.Name = "BranchCombo"
        Me.BranchCombo.Size = New System.Drawing.Size(147, 26)
        Me.BranchCombo.TabIndex = 449
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ShowBttnn
        '
        Me.ShowBttnn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShowBttnn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ShowBttnn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ShowBttnn.FlatAppearance.BorderSize = 0
        Me.ShowBttnn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ShowBttnn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ShowBttnn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowBttnn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ShowBttnn.ForeColor = System.Drawing.Color.White
        Me.ShowBttnn.Location = New System.Drawing.Point(10, 209)
        Me.ShowBttnn.Name = "ShowBttnn"
        Me.ShowBttnn.Size = New System.Drawing.Size(246, 31)
        Me.ShowBttnn.TabIndex = 455
        Me.ShowBttnn.Text = "Show Report"
        Me.ShowBttnn.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(10, 157)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(100, 20)
        Me.Button9.TabIndex = 447
        Me.Button9.Text = "Start Date"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'StartDate
        '
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDate.Location = New System.Drawing.Point(109, 157)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(147, 20)
        Me.StartDate.TabIndex = 445
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(10, 183)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 20)
        Me.Button8.TabIndex = 448
        Me.Button8.Text = "End Date"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'EndDate
        '
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDate.Location = New System.Drawing.Point(109, 183)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(147, 20)
        Me.EndDate.TabIndex = 446
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(15, 35)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(58, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Details"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Me.BranchHeadTblTableAdapter
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.CLTraItmRptTableAdapter = Nothing
        Me.TableAdapterManager.CLTraSingleRptTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTBLTableAdapter = Nothing
        Me.TableAdapterManager.CounterClossingTableAdapter = Nothing
        Me.TableAdapterManager.CounterTrSummaryTableAdapter = Nothing
        Me.TableAdapterManager.CounterUserLoginTableAdapter = Nothing
        Me.TableAdapterManager.CountryListTBLTableAdapter = Nothing
        Me.TableAdapterManager.CurrencyHeadTableAdapter = Nothing
        Me.TableAdapterManager.CusTAndCTableAdapter = Nothing
        Me.TableAdapterManager.DataEntryUpdTableAdapter = Nothing
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Me.LedgerHeadTblTableAdapter
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.OrderMgmtTableAdapter = Nothing
        Me.TableAdapterManager.PandLAccountTableAdapter = Nothing
        Me.TableAdapterManager.PartyDataTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalInventoryRegisterTableAdapter = Nothing
        Me.TableAdapterManager.ProfitMarginTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectItemHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectLabelsTBLTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTableAdapter = Nothing
        Me.TableAdapterManager.SectionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SerialsLedTBLTableAdapter = Nothing
        Me.TableAdapterManager.SerialsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSTemplateTBLTableAdapter = Nothing
        Me.TableAdapterManager.StateListTBLTableAdapter = Nothing
        Me.TableAdapterManager.StkRptWidthRpTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.SummarisedTraItmRptTableAdapter = Nothing
        Me.TableAdapterManager.SummariseSingleRptTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
        Me.TableAdapterManager.TradingAccountTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        '
        'PhysicalInventoryRegisterTableAdapter
        '
        Me.PhysicalInventoryRegisterTableAdapter.ClearBeforeFill = True
        '
        'TradingAccountBindingSource
        '
        Me.TradingAccountBindingSource.DataMember = "TradingAccount"
        Me.TradingAccountBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TradingAccountTableAdapter
        '
        Me.TradingAccountTableAdapter.ClearBeforeFill = True
        '
        'AccountGroupHeadTableAdapter
        '
        Me.AccountGroupHeadTableAdapter.ClearBeforeFill = True
        '
        'PandLAccountBindingSource
        '
        Me.PandLAccountBindingSource.DataMember = "PandLAccount"
        Me.PandLAccountBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'PandLAccountTableAdapter
        '
        Me.PandLAccountTableAdapter.ClearBeforeFill = True
        '
        'BalanceSheetLiabilitiesBindingSource
        '
        Me.BalanceSheetLiabilitiesBindingSource.DataMember = "BalanceSheetLiabilities"
        Me.BalanceSheetLiabilitiesBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BalanceSheetLiabilitiesTableAdapter
        '
        Me.BalanceSheetLiabilitiesTableAdapter.ClearBeforeFill = True
        '
        'BalanceSheetAssetsBindingSource
        '
        Me.BalanceSheetAssetsBindingSource.DataMember = "BalanceSheetAssets"
        Me.BalanceSheetAssetsBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BalanceSheetAssetsTableAdapter
        '
        Me.BalanceSheetAssetsTableAdapter.ClearBeforeFill = True
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1023, 614)
        Me.TabControl1.TabIndex = 522
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TradingAccountDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1015, 582)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Trading A/C"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TradingAccountDataGridView
        '
        Me.TradingAccountDataGridView.AllowUserToAddRows = False
        Me.TradingAccountDataGridView.AllowUserToDeleteRows = False
        Me.TradingAccountDataGridView.AutoGenerateColumns = False
        Me.TradingAccountDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TradingAccountDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TradingAccountDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.TradingAccountDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TradingAccountDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.TradingAccountDataGridView.DataSource = Me.TradingAccountBindingSource
        Me.TradingAccountDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TradingAccountDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.TradingAccountDataGridView.Name = "TradingAccountDataGridView"
        Me.TradingAccountDataGridView.ReadOnly = True
        Me.TradingAccountDataGridView.RowHeadersVisible = False
        Me.TradingAccountDataGridView.Size = New System.Drawing.Size(1009, 576)
        Me.TradingAccountDataGridView.TabIndex = 494
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DrParticularsT"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Particulars"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DrAdjustAmtT"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N3"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn3.HeaderText = ""
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DrAmtT"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N3"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn4.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CrParticularsT"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Particulars"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CrAdjustAmtT"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N3"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn6.HeaderText = ""
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CrAmtT"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N3"
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn7.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.PandLAccountDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1015, 582)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Profit and Loss A/C"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PandLAccountDataGridView
        '
        Me.PandLAccountDataGridView.AllowUserToAddRows = False
        Me.PandLAccountDataGridView.AllowUserToDeleteRows = False
        Me.PandLAccountDataGridView.AutoGenerateColumns = False
        Me.PandLAccountDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.PandLAccountDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PandLAccountDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.PandLAccountDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PandLAccountDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.PandLAccountDataGridView.DataSource = Me.PandLAccountBindingSource
        Me.PandLAccountDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PandLAccountDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.PandLAccountDataGridView.Name = "PandLAccountDataGridView"
        Me.PandLAccountDataGridView.ReadOnly = True
        Me.PandLAccountDataGridView.RowHeadersVisible = False
        Me.PandLAccountDataGridView.Size = New System.Drawing.Size(1009, 576)
        Me.PandLAccountDataGridView.TabIndex = 497
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "DrParticularsP"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Particulars"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "DrAdjustAmtP"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N3"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn11.HeaderText = ""
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "DrAmtP"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N3"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn13.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "CrParticularsP"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Particulars"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "CrAdjustAmtP"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N3"
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn15.HeaderText = ""
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "CrAmtP"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N3"
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn16.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1015, 582)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Balance Sheet"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.BalanceSheetLiabilitiesDataGridView, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BalanceSheetAssetsDataGridView, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1009, 576)
        Me.TableLayoutPanel2.TabIndex = 523
        '
        'BalanceSheetLiabilitiesDataGridView
        '
        Me.BalanceSheetLiabilitiesDataGridView.AllowUserToAddRows = False
        Me.BalanceSheetLiabilitiesDataGridView.AllowUserToDeleteRows = False
        Me.BalanceSheetLiabilitiesDataGridView.AutoGenerateColumns = False
        Me.BalanceSheetLiabilitiesDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.BalanceSheetLiabilitiesDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BalanceSheetLiabilitiesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.BalanceSheetLiabilitiesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BalanceSheetLiabilitiesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.BLNetTotalLi})
        Me.BalanceSheetLiabilitiesDataGridView.DataSource = Me.BalanceSheetLiabilitiesBindingSource
        Me.BalanceSheetLiabilitiesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BalanceSheetLiabilitiesDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.BalanceSheetLiabilitiesDataGridView.Name = "BalanceSheetLiabilitiesDataGridView"
        Me.BalanceSheetLiabilitiesDataGridView.ReadOnly = True
        Me.BalanceSheetLiabilitiesDataGridView.RowHeadersVisible = False
        Me.BalanceSheetLiabilitiesDataGridView.Size = New System.Drawing.Size(498, 570)
        Me.BalanceSheetLiabilitiesDataGridView.TabIndex = 521
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "BLParticularsLi"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Particulars"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "BLOpeningLi"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N3"
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn18.HeaderText = "Opening"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "BLcurrentLi"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N3"
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn19.HeaderText = "Current"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "BLTotalLi"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N3"
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn20.HeaderText = ""
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'BLNetTotalLi
        '
        Me.BLNetTotalLi.DataPropertyName = "BLNetTotalLi"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N3"
        Me.BLNetTotalLi.DefaultCellStyle = DataGridViewCellStyle24
        Me.BLNetTotalLi.HeaderText = "Total"
        Me.BLNetTotalLi.Name = "BLNetTotalLi"
        Me.BLNetTotalLi.ReadOnly = True
        '
        'BalanceSheetAssetsDataGridView
        '
        Me.BalanceSheetAssetsDataGridView.AllowUserToAddRows = False
        Me.BalanceSheetAssetsDataGridView.AllowUserToDeleteRows = False
        Me.BalanceSheetAssetsDataGridView.AutoGenerateColumns = False
        Me.BalanceSheetAssetsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.BalanceSheetAssetsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BalanceSheetAssetsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.BalanceSheetAssetsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BalanceSheetAssetsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.BLNetTotalAs})
        Me.BalanceSheetAssetsDataGridView.DataSource = Me.BalanceSheetAssetsBindingSource
        Me.BalanceSheetAssetsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BalanceSheetAssetsDataGridView.Location = New System.Drawing.Point(507, 3)
        Me.BalanceSheetAssetsDataGridView.Name = "BalanceSheetAssetsDataGridView"
        Me.BalanceSheetAssetsDataGridView.ReadOnly = True
        Me.BalanceSheetAssetsDataGridView.RowHeadersVisible = False
        Me.BalanceSheetAssetsDataGridView.Size = New System.Drawing.Size(499, 570)
        Me.BalanceSheetAssetsDataGridView.TabIndex = 521
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "BLParticularsAs"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Particulars"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "BLOpeningAs"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N3"
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn22.HeaderText = "Opening"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "BLcurrentAs"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N3"
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn23.HeaderText = "Current"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "BLTotalAs"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N3"
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn24.HeaderText = ""
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'BLNetTotalAs
        '
        Me.BLNetTotalAs.DataPropertyName = "BLNetTotalAs"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N3"
        Me.BLNetTotalAs.DefaultCellStyle = DataGridViewCellStyle28
        Me.BLNetTotalAs.HeaderText = "Total"
        Me.BLNetTotalAs.Name = "BLNetTotalAs"
        Me.BLNetTotalAs.ReadOnly = True
        '
        'ItemHeadTblTableAdapter
        '
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel9)
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(273, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1023, 55)
        Me.Panel2.TabIndex = 523
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.CheckBox1)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel9.Location = New System.Drawing.Point(813, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(76, 55)
        Me.Panel9.TabIndex = 395
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Button4)
        Me.Panel10.Controls.Add(Me.CloseBtn)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel10.Location = New System.Drawing.Point(889, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(134, 55)
        Me.Panel10.TabIndex = 394
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(8, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 55)
        Me.Button4.TabIndex = 393
        Me.Button4.Text = "_"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.Color.White
        Me.CloseBtn.Dock = System.Windows.Forms.DockStyle.Right
        Me.CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CloseBtn.FlatAppearance.BorderSize = 0
        Me.CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseBtn.ForeColor = System.Drawing.Color.Black
        Me.CloseBtn.Location = New System.Drawing.Point(50, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(84, 55)
        Me.CloseBtn.TabIndex = 392
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.HedderLabel)
        Me.Panel5.Controls.Add(Me.Panel12)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(702, 55)
        Me.Panel5.TabIndex = 0
        '
        'HedderLabel
        '
        Me.HedderLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HedderLabel.ForeColor = System.Drawing.Color.Black
        Me.HedderLabel.Location = New System.Drawing.Point(16, 14)
        Me.HedderLabel.Name = "HedderLabel"
        Me.HedderLabel.Size = New System.Drawing.Size(243, 25)
        Me.HedderLabel.TabIndex = 449
        Me.HedderLabel.Text = "Financial Statements"
        Me.HedderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HedderLabel.Visible = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(10, 55)
        Me.Panel12.TabIndex = 448
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Controls.Add(Me.TabControl1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(273, 55)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1023, 614)
        Me.Panel3.TabIndex = 524
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1023, 614)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 523
        Me.PictureBox1.TabStop = False
        '
        'PandL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1296, 669)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PandL"
        Me.Text = "Financial Statements"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountGroupHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountGroupHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhysicalInventoryRegisterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TradingAccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PandLAccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BalanceSheetLiabilitiesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BalanceSheetAssetsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.TradingAccountDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PandLAccountDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.BalanceSheetLiabilitiesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BalanceSheetAssetsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
