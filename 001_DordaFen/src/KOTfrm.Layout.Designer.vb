' Layout of the Orders screen (Transactions > Orders): creates the controls the other pieces of
' this class use. The order grid's columns follow the OrderMgmt cells the code indexes (0 name,
' 1 attender, 3 status, 4 type, 6 phone, 7 tax no, 8 address, 9 branch, 10 delivery date,
' 11 notes, 12 order ID, 13 floor); the held-lines grid follows MainTransaction2's line grid,
' whose cells the import code copies one for one.
Partial Class KOTfrm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.OrderMgmtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrderMgmtBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KOTStatusTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrderMgmtTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.OrderMgmtTableAdapter()
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.KOTStatusTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.KOTStatusTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.statuschngtimer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.dineinbtn = New System.Windows.Forms.Button()
        Me.takeawaybtn = New System.Windows.Forms.Button()
        Me.deliverybtn = New System.Windows.Forms.Button()
        Me.SplitDineIn = New System.Windows.Forms.Button()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.AddNewBtn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SelectionTittle = New System.Windows.Forms.Label()
        Me.BranchCombo = New System.Windows.Forms.ComboBox()
        Me.OrderFloorCmb = New System.Windows.Forms.ComboBox()
        Me.OrderNameLabel1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.BtnItm = New System.Windows.Forms.Button()
        Me.TableServeingBtn = New System.Windows.Forms.Button()
        Me.TableEmptyBtn = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.SelectBtn = New System.Windows.Forms.Button()
        Me.BillingBtn = New System.Windows.Forms.Button()
        Me.OrderMgmtDataGridView = New System.Windows.Forms.DataGridView()
        Me.TransactionsTBLDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.searchbtn = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.TransactionSingleTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ImportAgainBtn = New System.Windows.Forms.Button()
        Me.SelectAllBtn = New System.Windows.Forms.Button()
        Me.DontCloseChk = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.importcountlbl = New System.Windows.Forms.Label()
        Me.nonimportcountlbl = New System.Windows.Forms.Label()
        Me.StatusTxt = New System.Windows.Forms.TextBox()
        Me.PrefixTextBox = New System.Windows.Forms.TextBox()
        Me.SuffixTextBox = New System.Windows.Forms.TextBox()
        Me.MSStkLocationTextBox = New System.Windows.Forms.TextBox()
        Me.ItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemCostRateTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderDeliveyDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderNotes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORDID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderFloor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSVoucherName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSProcessStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSStkLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTotalQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSNetTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvCurrencyNM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvCurrencyRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRoudSymbol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRoud = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn129 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn130 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn132 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn133 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn134 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn135 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn136 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn137 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn138 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn145 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn147 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn149 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn150 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn151 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn152 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn153 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn154 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn155 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn157 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn158 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn159 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn160 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn161 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn162 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn163 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn164 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn165 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn166 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn167 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn168 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn169 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn170 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn171 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn172 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn173 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn174 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn176 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn177 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBatchPackingDt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MItemDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImportingReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MPartyItemReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MWarranty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCountryOfOrigin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCustomize1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCustomize2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCustomize3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImportVoucher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImportVoucherNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImportVoucherReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImportVoucherDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MStkLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MProjectRef = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MArea = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTotalCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTAXCatShortNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRateExtraAddDivided = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTotalLandingCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MLandingCostPerUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MPartyState = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MPartyStateCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MGSTTransactonType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MGSTBusinessType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MConvCurrencyNM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MConvCurrencyRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MConvItemRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MConvPriceTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MConvDiscTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MConvNetPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MConvTaxTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MConvNetTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MUpdRetaiPricePer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MUpdRetaiPriceAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MUpdWholesalePricePer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MUpdWholesalePriceAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MUpdMRPPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MUpdMRPAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSection = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MServiceReminder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MServiceRemindDays = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MServiceDueDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDueTittle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNonTaxableValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MOrderType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSOrderRef = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MProfitPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MFreeQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MFreeAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MFreePandL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCountedQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNetCosting = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCoxtPlusTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MOrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MPrint = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderMgmtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderMgmtBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOTStatusTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderMgmtDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrderMgmtBindingSource
        '
        Me.OrderMgmtBindingSource.DataMember = "OrderMgmt"
        Me.OrderMgmtBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'OrderMgmtBindingSource1
        '
        Me.OrderMgmtBindingSource1.DataMember = "OrderMgmt"
        Me.OrderMgmtBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'KOTStatusTBLBindingSource
        '
        Me.KOTStatusTBLBindingSource.DataMember = "KOTStatusTBL"
        Me.KOTStatusTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'OrderMgmtTableAdapter
        '
        Me.OrderMgmtTableAdapter.ClearBeforeFill = True
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        '
        'TransactionSingleTBLTableAdapter
        '
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
        '
        'VoucherSettingTBLTableAdapter
        '
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
        '
        'ItemHeadTblTableAdapter
        '
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'KOTStatusTBLTableAdapter
        '
        Me.KOTStatusTBLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Me.TransactionSingleTBLTableAdapter
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Me.TransactionsTBLTableAdapter
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.dineinbtn, Me.SplitDineIn, Me.takeawaybtn, Me.deliverybtn, Me.PrintBtn, Me.AddNewBtn, Me.OrderNameLabel1, Me.OrderFloorCmb, Me.BranchCombo, Me.SelectionTittle, Me.LinkLabel1, Me.Button2})
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1200, 70)
        '
        'dineinbtn
        '
        Me.dineinbtn.BackColor = System.Drawing.Color.Teal
        Me.dineinbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dineinbtn.ForeColor = System.Drawing.Color.White
        Me.dineinbtn.Location = New System.Drawing.Point(6, 8)
        Me.dineinbtn.Name = "dineinbtn"
        Me.dineinbtn.Size = New System.Drawing.Size(100, 55)
        Me.dineinbtn.Text = "Dine In"
        Me.dineinbtn.UseVisualStyleBackColor = False
        '
        'SplitDineIn
        '
        Me.SplitDineIn.BackColor = System.Drawing.Color.Teal
        Me.SplitDineIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SplitDineIn.ForeColor = System.Drawing.Color.White
        Me.SplitDineIn.Location = New System.Drawing.Point(112, 8)
        Me.SplitDineIn.Name = "SplitDineIn"
        Me.SplitDineIn.Size = New System.Drawing.Size(100, 55)
        Me.SplitDineIn.Text = "Split Dine"
        Me.SplitDineIn.UseVisualStyleBackColor = False
        '
        'takeawaybtn
        '
        Me.takeawaybtn.BackColor = System.Drawing.Color.Teal
        Me.takeawaybtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.takeawaybtn.ForeColor = System.Drawing.Color.White
        Me.takeawaybtn.Location = New System.Drawing.Point(218, 8)
        Me.takeawaybtn.Name = "takeawaybtn"
        Me.takeawaybtn.Size = New System.Drawing.Size(100, 55)
        Me.takeawaybtn.Text = "Take Away"
        Me.takeawaybtn.UseVisualStyleBackColor = False
        '
        'deliverybtn
        '
        Me.deliverybtn.BackColor = System.Drawing.Color.Teal
        Me.deliverybtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.deliverybtn.ForeColor = System.Drawing.Color.White
        Me.deliverybtn.Location = New System.Drawing.Point(324, 8)
        Me.deliverybtn.Name = "deliverybtn"
        Me.deliverybtn.Size = New System.Drawing.Size(100, 55)
        Me.deliverybtn.Text = "Delivery"
        Me.deliverybtn.UseVisualStyleBackColor = False
        '
        'PrintBtn
        '
        Me.PrintBtn.BackColor = System.Drawing.Color.Teal
        Me.PrintBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintBtn.ForeColor = System.Drawing.Color.White
        Me.PrintBtn.Location = New System.Drawing.Point(430, 8)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(100, 55)
        Me.PrintBtn.Text = "Print"
        Me.PrintBtn.UseVisualStyleBackColor = False
        '
        'AddNewBtn
        '
        Me.AddNewBtn.BackColor = System.Drawing.Color.Teal
        Me.AddNewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddNewBtn.ForeColor = System.Drawing.Color.White
        Me.AddNewBtn.Location = New System.Drawing.Point(536, 8)
        Me.AddNewBtn.Name = "AddNewBtn"
        Me.AddNewBtn.Size = New System.Drawing.Size(100, 55)
        Me.AddNewBtn.Text = "Add New"
        Me.AddNewBtn.UseVisualStyleBackColor = False
        '
        'OrderNameLabel1
        '
        Me.OrderNameLabel1.AutoSize = True
        Me.OrderNameLabel1.ForeColor = System.Drawing.Color.White
        Me.OrderNameLabel1.Location = New System.Drawing.Point(642, 8)
        Me.OrderNameLabel1.Name = "OrderNameLabel1"
        Me.OrderNameLabel1.Text = "Floor"
        '
        'OrderFloorCmb
        '
        Me.OrderFloorCmb.FormattingEnabled = True
        Me.OrderFloorCmb.Items.AddRange(New Object() {"Ground Floor", "First Floor", "Second Floor"})
        Me.OrderFloorCmb.Location = New System.Drawing.Point(642, 26)
        Me.OrderFloorCmb.Name = "OrderFloorCmb"
        Me.OrderFloorCmb.Size = New System.Drawing.Size(140, 21)
        '
        'BranchCombo
        '
        Me.BranchCombo.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCombo.DisplayMember = "BranchName"
        Me.BranchCombo.FormattingEnabled = True
        Me.BranchCombo.Location = New System.Drawing.Point(792, 26)
        Me.BranchCombo.Name = "BranchCombo"
        Me.BranchCombo.Size = New System.Drawing.Size(140, 21)
        '
        'SelectionTittle
        '
        Me.SelectionTittle.AutoSize = True
        Me.SelectionTittle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SelectionTittle.ForeColor = System.Drawing.Color.White
        Me.SelectionTittle.Location = New System.Drawing.Point(942, 24)
        Me.SelectionTittle.Name = "SelectionTittle"
        Me.SelectionTittle.Text = ""
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(1040, 28)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Text = "Delete"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1110, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 55)
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.Controls.AddRange(New System.Windows.Forms.Control() {Me.ComboBox2, Me.SelectBtn, Me.BillingBtn, Me.OrderMgmtDataGridView, Me.TransactionsTBLDataGridView1})
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(420, 630)
        Me.Panel16.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.LedgerHeadTblBindingSource
        Me.ComboBox2.DisplayMember = "LedName"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(6, 8)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(200, 21)
        '
        'SelectBtn
        '
        Me.SelectBtn.Location = New System.Drawing.Point(212, 4)
        Me.SelectBtn.Name = "SelectBtn"
        Me.SelectBtn.Size = New System.Drawing.Size(95, 30)
        Me.SelectBtn.Text = "Select"
        Me.SelectBtn.UseVisualStyleBackColor = True
        '
        'BillingBtn
        '
        Me.BillingBtn.Location = New System.Drawing.Point(312, 4)
        Me.BillingBtn.Name = "BillingBtn"
        Me.BillingBtn.Size = New System.Drawing.Size(95, 30)
        Me.BillingBtn.Text = "Billing"
        Me.BillingBtn.UseVisualStyleBackColor = True
        '
        'OrderMgmtDataGridView
        '
        Me.OrderMgmtDataGridView.AllowUserToAddRows = False
        Me.OrderMgmtDataGridView.AllowUserToDeleteRows = False
        Me.OrderMgmtDataGridView.AutoGenerateColumns = False
        Me.OrderMgmtDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.OrderBranch, Me.OrderDeliveyDate, Me.OrderNotes, Me.ORDID, Me.OrderFloor})
        Me.OrderMgmtDataGridView.DataSource = Me.OrderMgmtBindingSource
        Me.OrderMgmtDataGridView.Location = New System.Drawing.Point(6, 40)
        Me.OrderMgmtDataGridView.Name = "OrderMgmtDataGridView"
        Me.OrderMgmtDataGridView.Size = New System.Drawing.Size(408, 300)
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "OrderName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "OrderName"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "OrderAttender"
        Me.DataGridViewTextBoxColumn4.HeaderText = "OrderAttender"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "OrderAmt"
        Me.DataGridViewTextBoxColumn5.HeaderText = "OrderAmt"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "OrderStatus"
        Me.DataGridViewTextBoxColumn6.HeaderText = "OrderStatus"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "OrderType"
        Me.DataGridViewTextBoxColumn7.HeaderText = "OrderType"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "SumTaxNo"
        Me.DataGridViewTextBoxColumn8.HeaderText = "SumTaxNo"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "OrderPhoneNo"
        Me.DataGridViewTextBoxColumn9.HeaderText = "OrderPhoneNo"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "OrderTAXNo"
        Me.DataGridViewTextBoxColumn10.HeaderText = "OrderTAXNo"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "OrderAddress"
        Me.DataGridViewTextBoxColumn11.HeaderText = "OrderAddress"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'OrderBranch
        '
        Me.OrderBranch.DataPropertyName = "OrderBranch"
        Me.OrderBranch.HeaderText = "OrderBranch"
        Me.OrderBranch.Name = "OrderBranch"
        '
        'OrderDeliveyDate
        '
        Me.OrderDeliveyDate.DataPropertyName = "OrderDeliveyDate"
        Me.OrderDeliveyDate.HeaderText = "OrderDeliveyDate"
        Me.OrderDeliveyDate.Name = "OrderDeliveyDate"
        '
        'OrderNotes
        '
        Me.OrderNotes.DataPropertyName = "OrderNotes"
        Me.OrderNotes.HeaderText = "OrderNotes"
        Me.OrderNotes.Name = "OrderNotes"
        '
        'ORDID
        '
        Me.ORDID.DataPropertyName = "ORDID"
        Me.ORDID.HeaderText = "ORDID"
        Me.ORDID.Name = "ORDID"
        '
        'OrderFloor
        '
        Me.OrderFloor.DataPropertyName = "OrderFloor"
        Me.OrderFloor.HeaderText = "OrderFloor"
        Me.OrderFloor.Name = "OrderFloor"
        '
        'TransactionsTBLDataGridView1
        '
        Me.TransactionsTBLDataGridView1.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView1.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView1.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168, Me.DataGridViewTextBoxColumn169, Me.DataGridViewTextBoxColumn170, Me.DataGridViewTextBoxColumn171, Me.DataGridViewTextBoxColumn172, Me.DataGridViewTextBoxColumn173, Me.DataGridViewTextBoxColumn174, Me.DataGridViewTextBoxColumn176, Me.DataGridViewTextBoxColumn177, Me.MBatchPackingDt, Me.MItemDescription, Me.MImportingReference, Me.MPartyItemReference, Me.MWarranty, Me.MCountryOfOrigin, Me.MCustomize1, Me.MCustomize2, Me.MCustomize3, Me.MImportVoucher, Me.MImportVoucherNo, Me.MImportVoucherReference, Me.MImportVoucherDate, Me.MStkLocation, Me.MProjectRef, Me.MArea, Me.MTotalCost, Me.MTAXCatShortNo, Me.MRateExtraAddDivided, Me.MTotalLandingCost, Me.MLandingCostPerUnit, Me.MPartyState, Me.MPartyStateCode, Me.MGSTTransactonType, Me.MGSTBusinessType, Me.MConvCurrencyNM, Me.MConvCurrencyRate, Me.MConvItemRate, Me.MConvPriceTotal, Me.MConvDiscTotal, Me.MConvNetPrice, Me.MConvTaxTotal, Me.MConvNetTotal, Me.MUpdRetaiPricePer, Me.MUpdRetaiPriceAmt, Me.MUpdWholesalePricePer, Me.MUpdWholesalePriceAmt, Me.MUpdMRPPer, Me.MUpdMRPAmt, Me.MSection, Me.MServiceReminder, Me.MServiceRemindDays, Me.MServiceDueDate, Me.MDueTittle, Me.MNonTaxableValue, Me.MOrderType, Me.MSOrderRef, Me.MProfitPer, Me.MFreeQty, Me.MFreeAmt, Me.MFreePandL, Me.MCountedQty, Me.MNetCosting, Me.MCoxtPlusTax, Me.MOrderID, Me.MPrint})
        Me.TransactionsTBLDataGridView1.DataSource = Me.TransactionsTBLBindingSource
        Me.TransactionsTBLDataGridView1.Location = New System.Drawing.Point(6, 346)
        Me.TransactionsTBLDataGridView1.Name = "TransactionsTBLDataGridView1"
        Me.TransactionsTBLDataGridView1.Size = New System.Drawing.Size(408, 270)
        Me.TransactionsTBLDataGridView1.Visible = False
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "MID"
        Me.DataGridViewTextBoxColumn111.HeaderText = "MID"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "MVoucherName"
        Me.DataGridViewTextBoxColumn112.HeaderText = "MVoucherName"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "MVoucherType"
        Me.DataGridViewTextBoxColumn113.HeaderText = "MVoucherType"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "MInvNo"
        Me.DataGridViewTextBoxColumn115.HeaderText = "MInvNo"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn116.HeaderText = "MParty"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "MTaxNo"
        Me.DataGridViewTextBoxColumn119.HeaderText = "MTaxNo"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "MReference"
        Me.DataGridViewTextBoxColumn120.HeaderText = "MReference"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "MDate"
        Me.DataGridViewTextBoxColumn121.HeaderText = "MDate"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "MTime"
        Me.DataGridViewTextBoxColumn122.HeaderText = "MTime"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "MPriceList"
        Me.DataGridViewTextBoxColumn123.HeaderText = "MPriceList"
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "MEmployee"
        Me.DataGridViewTextBoxColumn124.HeaderText = "MEmployee"
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "MMop"
        Me.DataGridViewTextBoxColumn125.HeaderText = "MMop"
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "MUser"
        Me.DataGridViewTextBoxColumn126.HeaderText = "MUser"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "MBranch"
        Me.DataGridViewTextBoxColumn127.HeaderText = "MBranch"
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "MSlNo"
        Me.DataGridViewTextBoxColumn128.HeaderText = "MSlNo"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn129.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "MItemNameOthLang"
        Me.DataGridViewTextBoxColumn130.HeaderText = "MItemNameOthLang"
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn131.HeaderText = "MItemCode"
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "MBarcode"
        Me.DataGridViewTextBoxColumn132.HeaderText = "MBarcode"
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.DataPropertyName = "MModeOfItem"
        Me.DataGridViewTextBoxColumn133.HeaderText = "MModeOfItem"
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn134.HeaderText = "MUnit"
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.DataPropertyName = "MCategory"
        Me.DataGridViewTextBoxColumn135.HeaderText = "MCategory"
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "MManufacturer"
        Me.DataGridViewTextBoxColumn136.HeaderText = "MManufacturer"
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "MRack"
        Me.DataGridViewTextBoxColumn137.HeaderText = "MRack"
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "MBatchCode"
        Me.DataGridViewTextBoxColumn138.HeaderText = "MBatchCode"
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "MBatchExpiry"
        Me.DataGridViewTextBoxColumn139.HeaderText = "MBatchExpiry"
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "MTaxClass"
        Me.DataGridViewTextBoxColumn140.HeaderText = "MTaxClass"
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "MTaxPer"
        Me.DataGridViewTextBoxColumn141.HeaderText = "MTaxPer"
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "MQty"
        Me.DataGridViewTextBoxColumn142.HeaderText = "MQty"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "MQtyIN"
        Me.DataGridViewTextBoxColumn143.HeaderText = "MQtyIN"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "MQtyOUT"
        Me.DataGridViewTextBoxColumn144.HeaderText = "MQtyOUT"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "MRate"
        Me.DataGridViewTextBoxColumn145.HeaderText = "MRate"
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "MDiscountPercPerItem"
        Me.DataGridViewTextBoxColumn146.HeaderText = "MDiscountPercPerItem"
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "MDiscAmtPerItem"
        Me.DataGridViewTextBoxColumn147.HeaderText = "MDiscAmtPerItem"
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "MTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn148.HeaderText = "MTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "MTaxRatePerItem"
        Me.DataGridViewTextBoxColumn149.HeaderText = "MTaxRatePerItem"
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "MTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn150.HeaderText = "MTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.DataPropertyName = "MSgstPer"
        Me.DataGridViewTextBoxColumn151.HeaderText = "MSgstPer"
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "MSgstAmtTotal"
        Me.DataGridViewTextBoxColumn152.HeaderText = "MSgstAmtTotal"
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "MCgstPer"
        Me.DataGridViewTextBoxColumn153.HeaderText = "MCgstPer"
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "MCgstAmtTotal"
        Me.DataGridViewTextBoxColumn154.HeaderText = "MCgstAmtTotal"
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "MIGstPer"
        Me.DataGridViewTextBoxColumn155.HeaderText = "MIGstPer"
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "MIgstAmtTotal"
        Me.DataGridViewTextBoxColumn156.HeaderText = "MIgstAmtTotal"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "MCessPer"
        Me.DataGridViewTextBoxColumn157.HeaderText = "MCessPer"
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "MCessAmtTotal"
        Me.DataGridViewTextBoxColumn158.HeaderText = "MCessAmtTotal"
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "MGrandTotal"
        Me.DataGridViewTextBoxColumn159.HeaderText = "MGrandTotal"
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "MDiscountTotal"
        Me.DataGridViewTextBoxColumn160.HeaderText = "MDiscountTotal"
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "MTaxableTotal"
        Me.DataGridViewTextBoxColumn161.HeaderText = "MTaxableTotal"
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "MTaxTotal"
        Me.DataGridViewTextBoxColumn162.HeaderText = "MTaxTotal"
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "MNetTotal"
        Me.DataGridViewTextBoxColumn163.HeaderText = "MNetTotal"
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "MCostRate"
        Me.DataGridViewTextBoxColumn164.HeaderText = "MCostRate"
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "MSalesRate"
        Me.DataGridViewTextBoxColumn165.HeaderText = "MSalesRate"
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "MWholeSaleRate"
        Me.DataGridViewTextBoxColumn166.HeaderText = "MWholeSaleRate"
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "MMrpRate"
        Me.DataGridViewTextBoxColumn167.HeaderText = "MMrpRate"
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "MProfitPerQty"
        Me.DataGridViewTextBoxColumn168.HeaderText = "MProfitPerQty"
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        '
        'DataGridViewTextBoxColumn169
        '
        Me.DataGridViewTextBoxColumn169.DataPropertyName = "MProfitTotal"
        Me.DataGridViewTextBoxColumn169.HeaderText = "MProfitTotal"
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        '
        'DataGridViewTextBoxColumn170
        '
        Me.DataGridViewTextBoxColumn170.DataPropertyName = "MLineDescription"
        Me.DataGridViewTextBoxColumn170.HeaderText = "MLineDescription"
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "MProcessingStatus"
        Me.DataGridViewTextBoxColumn171.HeaderText = "MProcessingStatus"
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.DataPropertyName = "MBatchStatus"
        Me.DataGridViewTextBoxColumn172.HeaderText = "MBatchStatus"
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.DataPropertyName = "MUnitConvStatus"
        Me.DataGridViewTextBoxColumn173.HeaderText = "MUnitConvStatus"
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        '
        'DataGridViewTextBoxColumn174
        '
        Me.DataGridViewTextBoxColumn174.DataPropertyName = "MDestinationBranch"
        Me.DataGridViewTextBoxColumn174.HeaderText = "MDestinationBranch"
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        '
        'DataGridViewTextBoxColumn176
        '
        Me.DataGridViewTextBoxColumn176.DataPropertyName = "MTransactionBranch"
        Me.DataGridViewTextBoxColumn176.HeaderText = "MTransactionBranch"
        Me.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176"
        '
        'DataGridViewTextBoxColumn177
        '
        Me.DataGridViewTextBoxColumn177.DataPropertyName = "MProcessStatus"
        Me.DataGridViewTextBoxColumn177.HeaderText = "MProcessStatus"
        Me.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        '
        'MBatchPackingDt
        '
        Me.MBatchPackingDt.DataPropertyName = "MBatchPackingDt"
        Me.MBatchPackingDt.HeaderText = "MBatchPackingDt"
        Me.MBatchPackingDt.Name = "MBatchPackingDt"
        '
        'MItemDescription
        '
        Me.MItemDescription.DataPropertyName = "MItemDescription"
        Me.MItemDescription.HeaderText = "MItemDescription"
        Me.MItemDescription.Name = "MItemDescription"
        '
        'MImportingReference
        '
        Me.MImportingReference.DataPropertyName = "MImportingReference"
        Me.MImportingReference.HeaderText = "MImportingReference"
        Me.MImportingReference.Name = "MImportingReference"
        '
        'MPartyItemReference
        '
        Me.MPartyItemReference.DataPropertyName = "MPartyItemReference"
        Me.MPartyItemReference.HeaderText = "MPartyItemReference"
        Me.MPartyItemReference.Name = "MPartyItemReference"
        '
        'MWarranty
        '
        Me.MWarranty.DataPropertyName = "MWarranty"
        Me.MWarranty.HeaderText = "MWarranty"
        Me.MWarranty.Name = "MWarranty"
        '
        'MCountryOfOrigin
        '
        Me.MCountryOfOrigin.DataPropertyName = "MCountryOfOrigin"
        Me.MCountryOfOrigin.HeaderText = "MCountryOfOrigin"
        Me.MCountryOfOrigin.Name = "MCountryOfOrigin"
        '
        'MCustomize1
        '
        Me.MCustomize1.DataPropertyName = "MCustomize1"
        Me.MCustomize1.HeaderText = "MCustomize1"
        Me.MCustomize1.Name = "MCustomize1"
        '
        'MCustomize2
        '
        Me.MCustomize2.DataPropertyName = "MCustomize2"
        Me.MCustomize2.HeaderText = "MCustomize2"
        Me.MCustomize2.Name = "MCustomize2"
        '
        'MCustomize3
        '
        Me.MCustomize3.DataPropertyName = "MCustomize3"
        Me.MCustomize3.HeaderText = "MCustomize3"
        Me.MCustomize3.Name = "MCustomize3"
        '
        'MImportVoucher
        '
        Me.MImportVoucher.DataPropertyName = "MImportVoucher"
        Me.MImportVoucher.HeaderText = "MImportVoucher"
        Me.MImportVoucher.Name = "MImportVoucher"
        '
        'MImportVoucherNo
        '
        Me.MImportVoucherNo.DataPropertyName = "MImportVoucherNo"
        Me.MImportVoucherNo.HeaderText = "MImportVoucherNo"
        Me.MImportVoucherNo.Name = "MImportVoucherNo"
        '
        'MImportVoucherReference
        '
        Me.MImportVoucherReference.DataPropertyName = "MImportVoucherReference"
        Me.MImportVoucherReference.HeaderText = "MImportVoucherReference"
        Me.MImportVoucherReference.Name = "MImportVoucherReference"
        '
        'MImportVoucherDate
        '
        Me.MImportVoucherDate.DataPropertyName = "MImportVoucherDate"
        Me.MImportVoucherDate.HeaderText = "MImportVoucherDate"
        Me.MImportVoucherDate.Name = "MImportVoucherDate"
        '
        'MStkLocation
        '
        Me.MStkLocation.DataPropertyName = "MStkLocation"
        Me.MStkLocation.HeaderText = "MStkLocation"
        Me.MStkLocation.Name = "MStkLocation"
        '
        'MProjectRef
        '
        Me.MProjectRef.DataPropertyName = "MProjectRef"
        Me.MProjectRef.HeaderText = "MProjectRef"
        Me.MProjectRef.Name = "MProjectRef"
        '
        'MArea
        '
        Me.MArea.DataPropertyName = "MArea"
        Me.MArea.HeaderText = "MArea"
        Me.MArea.Name = "MArea"
        '
        'MTotalCost
        '
        Me.MTotalCost.DataPropertyName = "MTotalCost"
        Me.MTotalCost.HeaderText = "MTotalCost"
        Me.MTotalCost.Name = "MTotalCost"
        '
        'MTAXCatShortNo
        '
        Me.MTAXCatShortNo.DataPropertyName = "MTAXCatShortNo"
        Me.MTAXCatShortNo.HeaderText = "MTAXCatShortNo"
        Me.MTAXCatShortNo.Name = "MTAXCatShortNo"
        '
        'MRateExtraAddDivided
        '
        Me.MRateExtraAddDivided.DataPropertyName = "MRateExtraAddDivided"
        Me.MRateExtraAddDivided.HeaderText = "MRateExtraAddDivided"
        Me.MRateExtraAddDivided.Name = "MRateExtraAddDivided"
        '
        'MTotalLandingCost
        '
        Me.MTotalLandingCost.DataPropertyName = "MTotalLandingCost"
        Me.MTotalLandingCost.HeaderText = "MTotalLandingCost"
        Me.MTotalLandingCost.Name = "MTotalLandingCost"
        '
        'MLandingCostPerUnit
        '
        Me.MLandingCostPerUnit.DataPropertyName = "MLandingCostPerUnit"
        Me.MLandingCostPerUnit.HeaderText = "MLandingCostPerUnit"
        Me.MLandingCostPerUnit.Name = "MLandingCostPerUnit"
        '
        'MPartyState
        '
        Me.MPartyState.DataPropertyName = "MPartyState"
        Me.MPartyState.HeaderText = "MPartyState"
        Me.MPartyState.Name = "MPartyState"
        '
        'MPartyStateCode
        '
        Me.MPartyStateCode.DataPropertyName = "MPartyStateCode"
        Me.MPartyStateCode.HeaderText = "MPartyStateCode"
        Me.MPartyStateCode.Name = "MPartyStateCode"
        '
        'MGSTTransactonType
        '
        Me.MGSTTransactonType.DataPropertyName = "MGSTTransactonType"
        Me.MGSTTransactonType.HeaderText = "MGSTTransactonType"
        Me.MGSTTransactonType.Name = "MGSTTransactonType"
        '
        'MGSTBusinessType
        '
        Me.MGSTBusinessType.DataPropertyName = "MGSTBusinessType"
        Me.MGSTBusinessType.HeaderText = "MGSTBusinessType"
        Me.MGSTBusinessType.Name = "MGSTBusinessType"
        '
        'MConvCurrencyNM
        '
        Me.MConvCurrencyNM.DataPropertyName = "MConvCurrencyNM"
        Me.MConvCurrencyNM.HeaderText = "MConvCurrencyNM"
        Me.MConvCurrencyNM.Name = "MConvCurrencyNM"
        '
        'MConvCurrencyRate
        '
        Me.MConvCurrencyRate.DataPropertyName = "MConvCurrencyRate"
        Me.MConvCurrencyRate.HeaderText = "MConvCurrencyRate"
        Me.MConvCurrencyRate.Name = "MConvCurrencyRate"
        '
        'MConvItemRate
        '
        Me.MConvItemRate.DataPropertyName = "MConvItemRate"
        Me.MConvItemRate.HeaderText = "MConvItemRate"
        Me.MConvItemRate.Name = "MConvItemRate"
        '
        'MConvPriceTotal
        '
        Me.MConvPriceTotal.DataPropertyName = "MConvPriceTotal"
        Me.MConvPriceTotal.HeaderText = "MConvPriceTotal"
        Me.MConvPriceTotal.Name = "MConvPriceTotal"
        '
        'MConvDiscTotal
        '
        Me.MConvDiscTotal.DataPropertyName = "MConvDiscTotal"
        Me.MConvDiscTotal.HeaderText = "MConvDiscTotal"
        Me.MConvDiscTotal.Name = "MConvDiscTotal"
        '
        'MConvNetPrice
        '
        Me.MConvNetPrice.DataPropertyName = "MConvNetPrice"
        Me.MConvNetPrice.HeaderText = "MConvNetPrice"
        Me.MConvNetPrice.Name = "MConvNetPrice"
        '
        'MConvTaxTotal
        '
        Me.MConvTaxTotal.DataPropertyName = "MConvTaxTotal"
        Me.MConvTaxTotal.HeaderText = "MConvTaxTotal"
        Me.MConvTaxTotal.Name = "MConvTaxTotal"
        '
        'MConvNetTotal
        '
        Me.MConvNetTotal.DataPropertyName = "MConvNetTotal"
        Me.MConvNetTotal.HeaderText = "MConvNetTotal"
        Me.MConvNetTotal.Name = "MConvNetTotal"
        '
        'MUpdRetaiPricePer
        '
        Me.MUpdRetaiPricePer.DataPropertyName = "MUpdRetaiPricePer"
        Me.MUpdRetaiPricePer.HeaderText = "MUpdRetaiPricePer"
        Me.MUpdRetaiPricePer.Name = "MUpdRetaiPricePer"
        '
        'MUpdRetaiPriceAmt
        '
        Me.MUpdRetaiPriceAmt.DataPropertyName = "MUpdRetaiPriceAmt"
        Me.MUpdRetaiPriceAmt.HeaderText = "MUpdRetaiPriceAmt"
        Me.MUpdRetaiPriceAmt.Name = "MUpdRetaiPriceAmt"
        '
        'MUpdWholesalePricePer
        '
        Me.MUpdWholesalePricePer.DataPropertyName = "MUpdWholesalePricePer"
        Me.MUpdWholesalePricePer.HeaderText = "MUpdWholesalePricePer"
        Me.MUpdWholesalePricePer.Name = "MUpdWholesalePricePer"
        '
        'MUpdWholesalePriceAmt
        '
        Me.MUpdWholesalePriceAmt.DataPropertyName = "MUpdWholesalePriceAmt"
        Me.MUpdWholesalePriceAmt.HeaderText = "MUpdWholesalePriceAmt"
        Me.MUpdWholesalePriceAmt.Name = "MUpdWholesalePriceAmt"
        '
        'MUpdMRPPer
        '
        Me.MUpdMRPPer.DataPropertyName = "MUpdMRPPer"
        Me.MUpdMRPPer.HeaderText = "MUpdMRPPer"
        Me.MUpdMRPPer.Name = "MUpdMRPPer"
        '
        'MUpdMRPAmt
        '
        Me.MUpdMRPAmt.DataPropertyName = "MUpdMRPAmt"
        Me.MUpdMRPAmt.HeaderText = "MUpdMRPAmt"
        Me.MUpdMRPAmt.Name = "MUpdMRPAmt"
        '
        'MSection
        '
        Me.MSection.DataPropertyName = "MSection"
        Me.MSection.HeaderText = "MSection"
        Me.MSection.Name = "MSection"
        '
        'MServiceReminder
        '
        Me.MServiceReminder.DataPropertyName = "MServiceReminder"
        Me.MServiceReminder.HeaderText = "MServiceReminder"
        Me.MServiceReminder.Name = "MServiceReminder"
        '
        'MServiceRemindDays
        '
        Me.MServiceRemindDays.DataPropertyName = "MServiceRemindDays"
        Me.MServiceRemindDays.HeaderText = "MServiceRemindDays"
        Me.MServiceRemindDays.Name = "MServiceRemindDays"
        '
        'MServiceDueDate
        '
        Me.MServiceDueDate.DataPropertyName = "MServiceDueDate"
        Me.MServiceDueDate.HeaderText = "MServiceDueDate"
        Me.MServiceDueDate.Name = "MServiceDueDate"
        '
        'MDueTittle
        '
        Me.MDueTittle.DataPropertyName = "MDueTittle"
        Me.MDueTittle.HeaderText = "MDueTittle"
        Me.MDueTittle.Name = "MDueTittle"
        '
        'MNonTaxableValue
        '
        Me.MNonTaxableValue.DataPropertyName = "MNonTaxableValue"
        Me.MNonTaxableValue.HeaderText = "MNonTaxableValue"
        Me.MNonTaxableValue.Name = "MNonTaxableValue"
        '
        'MOrderType
        '
        Me.MOrderType.DataPropertyName = "MOrderType"
        Me.MOrderType.HeaderText = "MOrderType"
        Me.MOrderType.Name = "MOrderType"
        '
        'MSOrderRef
        '
        Me.MSOrderRef.DataPropertyName = "MSOrderRef"
        Me.MSOrderRef.HeaderText = "MSOrderRef"
        Me.MSOrderRef.Name = "MSOrderRef"
        '
        'MProfitPer
        '
        Me.MProfitPer.DataPropertyName = "MProfitPer"
        Me.MProfitPer.HeaderText = "MProfitPer"
        Me.MProfitPer.Name = "MProfitPer"
        '
        'MFreeQty
        '
        Me.MFreeQty.DataPropertyName = "MFreeQty"
        Me.MFreeQty.HeaderText = "MFreeQty"
        Me.MFreeQty.Name = "MFreeQty"
        '
        'MFreeAmt
        '
        Me.MFreeAmt.DataPropertyName = "MFreeAmt"
        Me.MFreeAmt.HeaderText = "MFreeAmt"
        Me.MFreeAmt.Name = "MFreeAmt"
        '
        'MFreePandL
        '
        Me.MFreePandL.DataPropertyName = "MFreePandL"
        Me.MFreePandL.HeaderText = "MFreePandL"
        Me.MFreePandL.Name = "MFreePandL"
        '
        'MCountedQty
        '
        Me.MCountedQty.DataPropertyName = "MCountedQty"
        Me.MCountedQty.HeaderText = "MCountedQty"
        Me.MCountedQty.Name = "MCountedQty"
        '
        'MNetCosting
        '
        Me.MNetCosting.DataPropertyName = "MNetCosting"
        Me.MNetCosting.HeaderText = "MNetCosting"
        Me.MNetCosting.Name = "MNetCosting"
        '
        'MCoxtPlusTax
        '
        Me.MCoxtPlusTax.DataPropertyName = "MCoxtPlusTax"
        Me.MCoxtPlusTax.HeaderText = "MCoxtPlusTax"
        Me.MCoxtPlusTax.Name = "MCoxtPlusTax"
        '
        'MOrderID
        '
        Me.MOrderID.DataPropertyName = "MOrderID"
        Me.MOrderID.HeaderText = "MOrderID"
        Me.MOrderID.Name = "MOrderID"
        '
        'MPrint
        '
        Me.MPrint.DataPropertyName = "MPrint"
        Me.MPrint.HeaderText = "MPrint"
        Me.MPrint.Name = "MPrint"
        '
        'Panel6
        '
        Me.Panel6.Controls.AddRange(New System.Windows.Forms.Control() {Me.FlowLayoutPanel1, Me.BtnItm, Me.TableServeingBtn, Me.TableEmptyBtn})
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Visible = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'BtnItm
        '
        Me.BtnItm.Name = "BtnItm"
        Me.BtnItm.Text = "Item"
        Me.BtnItm.Visible = False
        '
        'TableServeingBtn
        '
        Me.TableServeingBtn.Name = "TableServeingBtn"
        Me.TableServeingBtn.Text = "Serving"
        Me.TableServeingBtn.Visible = False
        '
        'TableEmptyBtn
        '
        Me.TableEmptyBtn.Name = "TableEmptyBtn"
        Me.TableEmptyBtn.Text = "Empty"
        Me.TableEmptyBtn.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.ComboBox1, Me.searchbtn, Me.GroupBox1, Me.TransactionSingleTBLDataGridView, Me.CheckBox1, Me.ImportAgainBtn, Me.SelectAllBtn, Me.DontCloseChk, Me.Label2, Me.importcountlbl, Me.nonimportcountlbl, Me.StatusTxt, Me.PrefixTextBox, Me.SuffixTextBox, Me.MSStkLocationTextBox, Me.ItemCodeTextBox, Me.ItemCostRateTextBox})
        Me.Panel1.Location = New System.Drawing.Point(0, 70)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(420, 600)
        Me.Panel1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Voucher"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Delivery Note", "Quotation", "Sales Order", "Receipt Note", "Purchase Order", "Job Card"})
        Me.ComboBox1.Location = New System.Drawing.Point(70, 5)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(150, 21)
        '
        'searchbtn
        '
        Me.searchbtn.Location = New System.Drawing.Point(226, 4)
        Me.searchbtn.Name = "searchbtn"
        Me.searchbtn.Size = New System.Drawing.Size(80, 23)
        Me.searchbtn.Text = "Search"
        Me.searchbtn.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton1, Me.RadioButton2, Me.RadioButton3, Me.RadioButton4})
        Me.GroupBox1.Location = New System.Drawing.Point(6, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(408, 45)
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 18)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "Non Imported"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(110, 18)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "Imported"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(190, 18)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Text = "All"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(250, 18)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Text = "Partially Imported"
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn118, Me.MSVoucherName, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn123, Me.MSProcessStatus, Me.MSStkLocation, Me.DataGridViewTextBoxColumn1, Me.MSTotalQty, Me.MSNetTotal, Me.MSConvCurrencyNM, Me.MSConvCurrencyRate, Me.MSRef1, Me.MSRef2, Me.MSRef3, Me.MSRef4, Me.MSRef5, Me.MSRef6, Me.MSRef7, Me.MSRef8, Me.MSRef9, Me.MSRef10, Me.MSRoudSymbol, Me.MSRoud})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(6, 82)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(408, 250)
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn118.HeaderText = "MSDate"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        '
        'MSVoucherName
        '
        Me.MSVoucherName.DataPropertyName = "MSVoucherName"
        Me.MSVoucherName.HeaderText = "MSVoucherName"
        Me.MSVoucherName.Name = "MSVoucherName"
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn114.HeaderText = "MSInvNo"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "MSParyt"
        Me.DataGridViewTextBoxColumn117.HeaderText = "MSParyt"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "MSBranch"
        Me.DataGridViewTextBoxColumn123.HeaderText = "MSBranch"
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        '
        'MSProcessStatus
        '
        Me.MSProcessStatus.DataPropertyName = "MSProcessStatus"
        Me.MSProcessStatus.HeaderText = "MSProcessStatus"
        Me.MSProcessStatus.Name = "MSProcessStatus"
        '
        'MSStkLocation
        '
        Me.MSStkLocation.DataPropertyName = "MSStkLocation"
        Me.MSStkLocation.HeaderText = "MSStkLocation"
        Me.MSStkLocation.Name = "MSStkLocation"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MSID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "MSID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'MSTotalQty
        '
        Me.MSTotalQty.DataPropertyName = "MSTotalQty"
        Me.MSTotalQty.HeaderText = "MSTotalQty"
        Me.MSTotalQty.Name = "MSTotalQty"
        '
        'MSNetTotal
        '
        Me.MSNetTotal.DataPropertyName = "MSNetTotal"
        Me.MSNetTotal.HeaderText = "MSNetTotal"
        Me.MSNetTotal.Name = "MSNetTotal"
        '
        'MSConvCurrencyNM
        '
        Me.MSConvCurrencyNM.DataPropertyName = "MSConvCurrencyNM"
        Me.MSConvCurrencyNM.HeaderText = "MSConvCurrencyNM"
        Me.MSConvCurrencyNM.Name = "MSConvCurrencyNM"
        '
        'MSConvCurrencyRate
        '
        Me.MSConvCurrencyRate.DataPropertyName = "MSConvCurrencyRate"
        Me.MSConvCurrencyRate.HeaderText = "MSConvCurrencyRate"
        Me.MSConvCurrencyRate.Name = "MSConvCurrencyRate"
        '
        'MSRef1
        '
        Me.MSRef1.DataPropertyName = "MSRef1"
        Me.MSRef1.HeaderText = "MSRef1"
        Me.MSRef1.Name = "MSRef1"
        '
        'MSRef2
        '
        Me.MSRef2.DataPropertyName = "MSRef2"
        Me.MSRef2.HeaderText = "MSRef2"
        Me.MSRef2.Name = "MSRef2"
        '
        'MSRef3
        '
        Me.MSRef3.DataPropertyName = "MSRef3"
        Me.MSRef3.HeaderText = "MSRef3"
        Me.MSRef3.Name = "MSRef3"
        '
        'MSRef4
        '
        Me.MSRef4.DataPropertyName = "MSRef4"
        Me.MSRef4.HeaderText = "MSRef4"
        Me.MSRef4.Name = "MSRef4"
        '
        'MSRef5
        '
        Me.MSRef5.DataPropertyName = "MSRef5"
        Me.MSRef5.HeaderText = "MSRef5"
        Me.MSRef5.Name = "MSRef5"
        '
        'MSRef6
        '
        Me.MSRef6.DataPropertyName = "MSRef6"
        Me.MSRef6.HeaderText = "MSRef6"
        Me.MSRef6.Name = "MSRef6"
        '
        'MSRef7
        '
        Me.MSRef7.DataPropertyName = "MSRef7"
        Me.MSRef7.HeaderText = "MSRef7"
        Me.MSRef7.Name = "MSRef7"
        '
        'MSRef8
        '
        Me.MSRef8.DataPropertyName = "MSRef8"
        Me.MSRef8.HeaderText = "MSRef8"
        Me.MSRef8.Name = "MSRef8"
        '
        'MSRef9
        '
        Me.MSRef9.DataPropertyName = "MSRef9"
        Me.MSRef9.HeaderText = "MSRef9"
        Me.MSRef9.Name = "MSRef9"
        '
        'MSRef10
        '
        Me.MSRef10.DataPropertyName = "MSRef10"
        Me.MSRef10.HeaderText = "MSRef10"
        Me.MSRef10.Name = "MSRef10"
        '
        'MSRoudSymbol
        '
        Me.MSRoudSymbol.DataPropertyName = "MSRoudSymbol"
        Me.MSRoudSymbol.HeaderText = "MSRoudSymbol"
        Me.MSRoudSymbol.Name = "MSRoudSymbol"
        '
        'MSRoud
        '
        Me.MSRoud.DataPropertyName = "MSRoud"
        Me.MSRoud.HeaderText = "MSRoud"
        Me.MSRoud.Name = "MSRoud"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(6, 340)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "Import Again"
        '
        'ImportAgainBtn
        '
        Me.ImportAgainBtn.Location = New System.Drawing.Point(6, 368)
        Me.ImportAgainBtn.Name = "ImportAgainBtn"
        Me.ImportAgainBtn.Text = "Import Again"
        Me.ImportAgainBtn.Visible = False
        '
        'SelectAllBtn
        '
        Me.SelectAllBtn.Location = New System.Drawing.Point(6, 396)
        Me.SelectAllBtn.Name = "SelectAllBtn"
        Me.SelectAllBtn.Text = "Select All"
        '
        'DontCloseChk
        '
        Me.DontCloseChk.AutoSize = True
        Me.DontCloseChk.Location = New System.Drawing.Point(6, 424)
        Me.DontCloseChk.Name = "DontCloseChk"
        Me.DontCloseChk.Text = "Don't Close"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 452)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Imported / Not Imported"
        '
        'importcountlbl
        '
        Me.importcountlbl.AutoSize = True
        Me.importcountlbl.Location = New System.Drawing.Point(6, 472)
        Me.importcountlbl.Name = "importcountlbl"
        Me.importcountlbl.Text = "0"
        '
        'nonimportcountlbl
        '
        Me.nonimportcountlbl.AutoSize = True
        Me.nonimportcountlbl.Location = New System.Drawing.Point(6, 492)
        Me.nonimportcountlbl.Name = "nonimportcountlbl"
        Me.nonimportcountlbl.Text = "0"
        '
        'StatusTxt
        '
        Me.StatusTxt.Location = New System.Drawing.Point(6, 512)
        Me.StatusTxt.Name = "StatusTxt"
        Me.StatusTxt.Size = New System.Drawing.Size(150, 20)
        '
        'PrefixTextBox
        '
        Me.PrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Prefix", True))
        Me.PrefixTextBox.Location = New System.Drawing.Point(6, 536)
        Me.PrefixTextBox.Name = "PrefixTextBox"
        Me.PrefixTextBox.Size = New System.Drawing.Size(150, 20)
        '
        'SuffixTextBox
        '
        Me.SuffixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Suffix", True))
        Me.SuffixTextBox.Location = New System.Drawing.Point(6, 560)
        Me.SuffixTextBox.Name = "SuffixTextBox"
        Me.SuffixTextBox.Size = New System.Drawing.Size(150, 20)
        '
        'MSStkLocationTextBox
        '
        Me.MSStkLocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSStkLocation", True))
        Me.MSStkLocationTextBox.Location = New System.Drawing.Point(6, 584)
        Me.MSStkLocationTextBox.Name = "MSStkLocationTextBox"
        Me.MSStkLocationTextBox.Size = New System.Drawing.Size(150, 20)
        '
        'ItemCodeTextBox
        '
        Me.ItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemCode", True))
        Me.ItemCodeTextBox.Location = New System.Drawing.Point(6, 608)
        Me.ItemCodeTextBox.Name = "ItemCodeTextBox"
        Me.ItemCodeTextBox.Size = New System.Drawing.Size(150, 20)
        '
        'ItemCostRateTextBox
        '
        Me.ItemCostRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemHeadTblBindingSource, "ItemCostRate", True))
        Me.ItemCostRateTextBox.Location = New System.Drawing.Point(6, 632)
        Me.ItemCostRateTextBox.Name = "ItemCostRateTextBox"
        Me.ItemCostRateTextBox.Size = New System.Drawing.Size(150, 20)
        '
        'KOTfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 700)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "KOTfrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Orders"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderMgmtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderMgmtBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KOTStatusTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderMgmtDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
End Class
