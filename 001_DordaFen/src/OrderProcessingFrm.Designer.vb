Partial Class OrderProcessingFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim PrefixLabel As System.Windows.Forms.Label
        Dim SuffixLabel As System.Windows.Forms.Label
        Dim MSStkLocationLabel As System.Windows.Forms.Label
        Dim LedTaxRegLabel As System.Windows.Forms.Label
        Dim LedDefaultPricelistLabel As System.Windows.Forms.Label
        Dim LedDefaultMOPLabel As System.Windows.Forms.Label
        Dim LedDefaultDiscPerLabel As System.Windows.Forms.Label
        Dim PartyAreaDelDriverLabel1 As System.Windows.Forms.Label
        Dim PartyAreaDelDriverLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrderProcessingFrm))
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TransactionsTBLDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn178 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MBatchPackingDt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MItemDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImportingReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MPartyItemReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MWarranty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCountryOfOrigin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCustomize1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCustomize2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCustomize3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.TransactionSingleTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSVoucherName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSProcessStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSStkLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSParyt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProcessBtn = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.PurchaseOrderBtn = New System.Windows.Forms.Button()
        Me.ReceiptNoteBtn = New System.Windows.Forms.Button()
        Me.JobcardBtn = New System.Windows.Forms.Button()
        Me.SalesOrderBtn = New System.Windows.Forms.Button()
        Me.ImpQotBtn = New System.Windows.Forms.Button()
        Me.DeliveryNoteBtn = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TransactionSingleTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TransactionSingleTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.QtyDisplay = New System.Windows.Forms.Button()
        Me.ChkCount = New System.Windows.Forms.Button()
        Me.PrefixTextBox = New System.Windows.Forms.TextBox()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SuffixTextBox = New System.Windows.Forms.TextBox()
        Me.SalesBtn = New System.Windows.Forms.Button()
        Me.MSStkLocationTextBox = New System.Windows.Forms.TextBox()
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSVoucherTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSParytToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSParytToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSProcessStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSProcessStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.FillByMSVoucherTypeMSParytMSBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSVoucherTypeToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherTypeToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSParytToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MSParytToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSVoucherTypeMSParytMSBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.StatusTxt = New System.Windows.Forms.TextBox()
        Me.importcountlbl = New System.Windows.Forms.Label()
        Me.nonimportcountlbl = New System.Windows.Forms.Label()
        Me.FillByMVoucherNameMPartyMBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MVoucherNameToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MVoucherNameToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MPartyToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MPartyToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMVoucherNameMPartyMBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SelectAllBtn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.OrderPnl = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button29 = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.LedAreaTextBox = New System.Windows.Forms.TextBox()
        Me.PartyAreaDelDriverTextBox1 = New System.Windows.Forms.TextBox()
        Me.AreaPartyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedAddressLabel1 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.LedDefaultDiscPerTextBox = New System.Windows.Forms.TextBox()
        Me.LedDefaultMOPTextBox = New System.Windows.Forms.TextBox()
        Me.LedDefaultPricelistTextBox = New System.Windows.Forms.TextBox()
        Me.LedTaxRegTextBox = New System.Windows.Forms.TextBox()
        Me.OrderTakingBtn2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ShowAllBtn = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PartyAreaDelDriverTextBox = New System.Windows.Forms.TextBox()
        Me.AreaPartyTBLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.AreaWiseBtn = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.LedMobNoComboBox = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgIDComboBox = New System.Windows.Forms.ComboBox()
        Me.LedNameComboBox = New System.Windows.Forms.ComboBox()
        Me.CustomerWistBtn = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.PartyChk = New System.Windows.Forms.CheckBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.AreaCheck = New System.Windows.Forms.CheckBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.StatusCheck = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.CustomRptBtn = New System.Windows.Forms.Button()
        Me.PartyCmb = New System.Windows.Forms.ComboBox()
        Me.AreaCmb = New System.Windows.Forms.ComboBox()
        Me.DeliverdOrNonDeliverdCMB = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ReportBtn = New System.Windows.Forms.Button()
        Me.OrderTakingBtn = New System.Windows.Forms.Button()
        Me.FillByMSVoucherTypeMSBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSVoucherTypeToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherTypeToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSBranchToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSVoucherTypeMSBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.AreaPartyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.AreaPartyTBLTableAdapter()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.FillByLedLedgerTypeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerTypeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ImportAgainBtn = New System.Windows.Forms.Button()
        PrefixLabel = New System.Windows.Forms.Label()
        SuffixLabel = New System.Windows.Forms.Label()
        MSStkLocationLabel = New System.Windows.Forms.Label()
        LedTaxRegLabel = New System.Windows.Forms.Label()
        LedDefaultPricelistLabel = New System.Windows.Forms.Label()
        LedDefaultMOPLabel = New System.Windows.Forms.Label()
        LedDefaultDiscPerLabel = New System.Windows.Forms.Label()
        PartyAreaDelDriverLabel1 = New System.Windows.Forms.Label()
        PartyAreaDelDriverLabel = New System.Windows.Forms.Label()
        CType(Me.TransactionsTBLDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransactionSingleTBLBindingNavigator.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.SuspendLayout()
        Me.FillByMSVoucherTypeMSParytMSBranchToolStrip.SuspendLayout()
        Me.FillByMVoucherNameMPartyMBranchToolStrip.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.OrderPnl.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreaPartyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.AreaPartyTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.FillByMSVoucherTypeMSBranchToolStrip.SuspendLayout()
        Me.FillByLedLedgerTypeToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrefixLabel
        '
        PrefixLabel.AutoSize = True
        PrefixLabel.Enabled = False
        PrefixLabel.Location = New System.Drawing.Point(614, 682)
        PrefixLabel.Name = "PrefixLabel"
        PrefixLabel.Size = New System.Drawing.Size(36, 13)
        PrefixLabel.TabIndex = 0
        PrefixLabel.Text = "Prefix:"
        '
        'SuffixLabel
        '
        SuffixLabel.AutoSize = True
        SuffixLabel.Enabled = False
        SuffixLabel.Location = New System.Drawing.Point(614, 717)
        SuffixLabel.Name = "SuffixLabel"
        SuffixLabel.Size = New System.Drawing.Size(36, 13)
        SuffixLabel.TabIndex = 2
        SuffixLabel.Text = "Suffix:"
        '
        'MSStkLocationLabel
        '
        MSStkLocationLabel.AutoSize = True
        MSStkLocationLabel.Location = New System.Drawing.Point(813, 679)
        MSStkLocationLabel.Name = "MSStkLocationLabel"
        MSStkLocationLabel.Size = New System.Drawing.Size(86, 13)
        MSStkLocationLabel.TabIndex = 0
        MSStkLocationLabel.Text = "MSStk Location:"
        '
        'LedTaxRegLabel
        '
        LedTaxRegLabel.AutoSize = True
        LedTaxRegLabel.Location = New System.Drawing.Point(905, 88)
        LedTaxRegLabel.Name = "LedTaxRegLabel"
        LedTaxRegLabel.Size = New System.Drawing.Size(72, 13)
        LedTaxRegLabel.TabIndex = 440
        LedTaxRegLabel.Text = "Led Tax Reg:"
        '
        'LedDefaultPricelistLabel
        '
        LedDefaultPricelistLabel.AutoSize = True
        LedDefaultPricelistLabel.Location = New System.Drawing.Point(873, 115)
        LedDefaultPricelistLabel.Name = "LedDefaultPricelistLabel"
        LedDefaultPricelistLabel.Size = New System.Drawing.Size(104, 13)
        LedDefaultPricelistLabel.TabIndex = 0
        LedDefaultPricelistLabel.Text = "Led Default Pricelist:"
        '
        'LedDefaultMOPLabel
        '
        LedDefaultMOPLabel.AutoSize = True
        LedDefaultMOPLabel.Location = New System.Drawing.Point(885, 141)
        LedDefaultMOPLabel.Name = "LedDefaultMOPLabel"
        LedDefaultMOPLabel.Size = New System.Drawing.Size(92, 13)
        LedDefaultMOPLabel.TabIndex = 0
        LedDefaultMOPLabel.Text = "Led Default MOP:"
        '
        'LedDefaultDiscPerLabel
        '
        LedDefaultDiscPerLabel.AutoSize = True
        LedDefaultDiscPerLabel.Location = New System.Drawing.Point(869, 162)
        LedDefaultDiscPerLabel.Name = "LedDefaultDiscPerLabel"
        LedDefaultDiscPerLabel.Size = New System.Drawing.Size(108, 13)
        LedDefaultDiscPerLabel.TabIndex = 0
        LedDefaultDiscPerLabel.Text = "Led Default Disc Per:"
        '
        'PartyAreaDelDriverLabel1
        '
        PartyAreaDelDriverLabel1.AutoSize = True
        PartyAreaDelDriverLabel1.Location = New System.Drawing.Point(506, 634)
        PartyAreaDelDriverLabel1.Name = "PartyAreaDelDriverLabel1"
        PartyAreaDelDriverLabel1.Size = New System.Drawing.Size(109, 13)
        PartyAreaDelDriverLabel1.TabIndex = 0
        PartyAreaDelDriverLabel1.Text = "Party Area Del Driver:"
        '
        'PartyAreaDelDriverLabel
        '
        PartyAreaDelDriverLabel.AutoSize = True
        PartyAreaDelDriverLabel.Location = New System.Drawing.Point(62, 675)
        PartyAreaDelDriverLabel.Name = "PartyAreaDelDriverLabel"
        PartyAreaDelDriverLabel.Size = New System.Drawing.Size(109, 13)
        PartyAreaDelDriverLabel.TabIndex = 0
        PartyAreaDelDriverLabel.Text = "Party Area Del Driver:"
        '
        'TransactionsTBLDataGridView1
        '
        Me.TransactionsTBLDataGridView1.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView1.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView1.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.TransactionsTBLDataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionsTBLDataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.TransactionsTBLDataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TransactionsTBLDataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.TransactionsTBLDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168, Me.DataGridViewTextBoxColumn169, Me.DataGridViewTextBoxColumn170, Me.DataGridViewTextBoxColumn171, Me.DataGridViewTextBoxColumn172, Me.DataGridViewTextBoxColumn173, Me.DataGridViewTextBoxColumn174, Me.DataGridViewTextBoxColumn176, Me.DataGridViewTextBoxColumn177, Me.DataGridViewTextBoxColumn178, Me.MBatchPackingDt, Me.MItemDescription, Me.MImportingReference, Me.MPartyItemReference, Me.MWarranty, Me.MCountryOfOrigin, Me.MCustomize1, Me.MCustomize2, Me.MCustomize3})
        Me.TransactionsTBLDataGridView1.DataSource = Me.TransactionsTBLBindingSource
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView1.DefaultCellStyle = DataGridViewCellStyle13
        Me.TransactionsTBLDataGridView1.Location = New System.Drawing.Point(588, 60)
        Me.TransactionsTBLDataGridView1.Name = "TransactionsTBLDataGridView1"
        Me.TransactionsTBLDataGridView1.RowHeadersVisible = False
        Me.TransactionsTBLDataGridView1.RowHeadersWidth = 51
        Me.TransactionsTBLDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionsTBLDataGridView1.Size = New System.Drawing.Size(614, 501)
        Me.TransactionsTBLDataGridView1.TabIndex = 376
        Me.TransactionsTBLDataGridView1.Visible = False
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "MID"
        Me.DataGridViewTextBoxColumn111.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn111.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.ReadOnly = True
        Me.DataGridViewTextBoxColumn111.Width = 6
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "MVoucherName"
        Me.DataGridViewTextBoxColumn112.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn112.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.Visible = False
        Me.DataGridViewTextBoxColumn112.Width = 125
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "MVoucherType"
        Me.DataGridViewTextBoxColumn113.HeaderText = "MVoucherType"
        Me.DataGridViewTextBoxColumn113.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.Visible = False
        Me.DataGridViewTextBoxColumn113.Width = 125
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "MInvNo"
        Me.DataGridViewTextBoxColumn115.HeaderText = "Invoice"
        Me.DataGridViewTextBoxColumn115.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.Visible = False
        Me.DataGridViewTextBoxColumn115.Width = 125
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn116.HeaderText = "MParty"
        Me.DataGridViewTextBoxColumn116.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.Visible = False
        Me.DataGridViewTextBoxColumn116.Width = 125
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "MTaxNo"
        Me.DataGridViewTextBoxColumn119.HeaderText = "MTaxNo"
        Me.DataGridViewTextBoxColumn119.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        Me.DataGridViewTextBoxColumn119.Visible = False
        Me.DataGridViewTextBoxColumn119.Width = 125
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "MReference"
        Me.DataGridViewTextBoxColumn120.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn120.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        Me.DataGridViewTextBoxColumn120.Visible = False
        Me.DataGridViewTextBoxColumn120.Width = 125
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "MDate"
        Me.DataGridViewTextBoxColumn121.HeaderText = "MDate"
        Me.DataGridViewTextBoxColumn121.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        Me.DataGridViewTextBoxColumn121.Visible = False
        Me.DataGridViewTextBoxColumn121.Width = 125
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "MTime"
        Me.DataGridViewTextBoxColumn122.HeaderText = "MTime"
        Me.DataGridViewTextBoxColumn122.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        Me.DataGridViewTextBoxColumn122.Visible = False
        Me.DataGridViewTextBoxColumn122.Width = 125
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "MPriceList"
        Me.DataGridViewTextBoxColumn124.HeaderText = "MPriceList"
        Me.DataGridViewTextBoxColumn124.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        Me.DataGridViewTextBoxColumn124.Visible = False
        Me.DataGridViewTextBoxColumn124.Width = 125
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "MEmployee"
        Me.DataGridViewTextBoxColumn125.HeaderText = "MEmployee"
        Me.DataGridViewTextBoxColumn125.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        Me.DataGridViewTextBoxColumn125.Visible = False
        Me.DataGridViewTextBoxColumn125.Width = 125
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "MMop"
        Me.DataGridViewTextBoxColumn126.HeaderText = "MMop"
        Me.DataGridViewTextBoxColumn126.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        Me.DataGridViewTextBoxColumn126.Visible = False
        Me.DataGridViewTextBoxColumn126.Width = 125
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "MUser"
        Me.DataGridViewTextBoxColumn127.HeaderText = "MUser"
        Me.DataGridViewTextBoxColumn127.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        Me.DataGridViewTextBoxColumn127.Visible = False
        Me.DataGridViewTextBoxColumn127.Width = 125
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "MBranch"
        Me.DataGridViewTextBoxColumn128.HeaderText = "MBranch"
        Me.DataGridViewTextBoxColumn128.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        Me.DataGridViewTextBoxColumn128.Visible = False
        Me.DataGridViewTextBoxColumn128.Width = 125
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "MSlNo"
        Me.DataGridViewTextBoxColumn129.HeaderText = "MSlNo"
        Me.DataGridViewTextBoxColumn129.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        Me.DataGridViewTextBoxColumn129.Visible = False
        Me.DataGridViewTextBoxColumn129.Width = 125
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn130.HeaderText = "ItemName"
        Me.DataGridViewTextBoxColumn130.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        Me.DataGridViewTextBoxColumn130.ReadOnly = True
        Me.DataGridViewTextBoxColumn130.Width = 125
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "MItemNameOthLang"
        Me.DataGridViewTextBoxColumn131.HeaderText = "MItemNameOthLang"
        Me.DataGridViewTextBoxColumn131.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        Me.DataGridViewTextBoxColumn131.Visible = False
        Me.DataGridViewTextBoxColumn131.Width = 125
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn132.HeaderText = "ItemCode"
        Me.DataGridViewTextBoxColumn132.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        Me.DataGridViewTextBoxColumn132.ReadOnly = True
        Me.DataGridViewTextBoxColumn132.Width = 125
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.DataPropertyName = "MBarcode"
        Me.DataGridViewTextBoxColumn133.HeaderText = "MBarcode"
        Me.DataGridViewTextBoxColumn133.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        Me.DataGridViewTextBoxColumn133.Visible = False
        Me.DataGridViewTextBoxColumn133.Width = 125
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "MModeOfItem"
        Me.DataGridViewTextBoxColumn134.HeaderText = "MModeOfItem"
        Me.DataGridViewTextBoxColumn134.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        Me.DataGridViewTextBoxColumn134.Visible = False
        Me.DataGridViewTextBoxColumn134.Width = 125
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn135.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn135.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        Me.DataGridViewTextBoxColumn135.ReadOnly = True
        Me.DataGridViewTextBoxColumn135.Width = 50
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "MCategory"
        Me.DataGridViewTextBoxColumn136.HeaderText = "MCategory"
        Me.DataGridViewTextBoxColumn136.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        Me.DataGridViewTextBoxColumn136.Visible = False
        Me.DataGridViewTextBoxColumn136.Width = 125
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "MManufacturer"
        Me.DataGridViewTextBoxColumn137.HeaderText = "MManufacturer"
        Me.DataGridViewTextBoxColumn137.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        Me.DataGridViewTextBoxColumn137.Visible = False
        Me.DataGridViewTextBoxColumn137.Width = 125
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "MRack"
        Me.DataGridViewTextBoxColumn138.HeaderText = "MRack"
        Me.DataGridViewTextBoxColumn138.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        Me.DataGridViewTextBoxColumn138.Visible = False
        Me.DataGridViewTextBoxColumn138.Width = 125
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "MBatchCode"
        Me.DataGridViewTextBoxColumn139.HeaderText = "MBatchCode"
        Me.DataGridViewTextBoxColumn139.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        Me.DataGridViewTextBoxColumn139.Visible = False
        Me.DataGridViewTextBoxColumn139.Width = 125
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "MBatchExpiry"
        Me.DataGridViewTextBoxColumn140.HeaderText = "MBatchExpiry"
        Me.DataGridViewTextBoxColumn140.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        Me.DataGridViewTextBoxColumn140.Visible = False
        Me.DataGridViewTextBoxColumn140.Width = 125
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "MTaxClass"
        Me.DataGridViewTextBoxColumn141.HeaderText = "MTaxClass"
        Me.DataGridViewTextBoxColumn141.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        Me.DataGridViewTextBoxColumn141.Visible = False
        Me.DataGridViewTextBoxColumn141.Width = 125
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "MTaxPer"
        Me.DataGridViewTextBoxColumn142.HeaderText = "MTaxPer"
        Me.DataGridViewTextBoxColumn142.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.Visible = False
        Me.DataGridViewTextBoxColumn142.Width = 125
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "MQty"
        Me.DataGridViewTextBoxColumn143.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn143.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.ReadOnly = True
        Me.DataGridViewTextBoxColumn143.Width = 50
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "MQtyIN"
        Me.DataGridViewTextBoxColumn144.HeaderText = "MQtyIN"
        Me.DataGridViewTextBoxColumn144.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        Me.DataGridViewTextBoxColumn144.Visible = False
        Me.DataGridViewTextBoxColumn144.Width = 125
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "MQtyOUT"
        Me.DataGridViewTextBoxColumn145.HeaderText = "MQtyOUT"
        Me.DataGridViewTextBoxColumn145.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        Me.DataGridViewTextBoxColumn145.Visible = False
        Me.DataGridViewTextBoxColumn145.Width = 125
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "MRate"
        Me.DataGridViewTextBoxColumn146.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn146.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        Me.DataGridViewTextBoxColumn146.ReadOnly = True
        Me.DataGridViewTextBoxColumn146.Width = 80
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "MDiscountPercPerItem"
        Me.DataGridViewTextBoxColumn147.HeaderText = "MDiscountPercPerItem"
        Me.DataGridViewTextBoxColumn147.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        Me.DataGridViewTextBoxColumn147.Visible = False
        Me.DataGridViewTextBoxColumn147.Width = 125
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "MDiscAmtPerItem"
        Me.DataGridViewTextBoxColumn148.HeaderText = "DiscAmtPerItem"
        Me.DataGridViewTextBoxColumn148.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        Me.DataGridViewTextBoxColumn148.Visible = False
        Me.DataGridViewTextBoxColumn148.Width = 125
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "MTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn149.HeaderText = "MTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn149.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        Me.DataGridViewTextBoxColumn149.Visible = False
        Me.DataGridViewTextBoxColumn149.Width = 125
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "MTaxRatePerItem"
        Me.DataGridViewTextBoxColumn150.HeaderText = "MTaxRatePerItem"
        Me.DataGridViewTextBoxColumn150.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        Me.DataGridViewTextBoxColumn150.Visible = False
        Me.DataGridViewTextBoxColumn150.Width = 125
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.DataPropertyName = "MTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn151.HeaderText = "MTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn151.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        Me.DataGridViewTextBoxColumn151.Visible = False
        Me.DataGridViewTextBoxColumn151.Width = 125
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "MSgstPer"
        Me.DataGridViewTextBoxColumn152.HeaderText = "MSgstPer"
        Me.DataGridViewTextBoxColumn152.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        Me.DataGridViewTextBoxColumn152.Visible = False
        Me.DataGridViewTextBoxColumn152.Width = 125
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "MSgstAmtTotal"
        Me.DataGridViewTextBoxColumn153.HeaderText = "MSgstAmtTotal"
        Me.DataGridViewTextBoxColumn153.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        Me.DataGridViewTextBoxColumn153.Visible = False
        Me.DataGridViewTextBoxColumn153.Width = 125
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "MCgstPer"
        Me.DataGridViewTextBoxColumn154.HeaderText = "MCgstPer"
        Me.DataGridViewTextBoxColumn154.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        Me.DataGridViewTextBoxColumn154.Visible = False
        Me.DataGridViewTextBoxColumn154.Width = 125
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "MCgstAmtTotal"
        Me.DataGridViewTextBoxColumn155.HeaderText = "MCgstAmtTotal"
        Me.DataGridViewTextBoxColumn155.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        Me.DataGridViewTextBoxColumn155.Visible = False
        Me.DataGridViewTextBoxColumn155.Width = 125
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "MIGstPer"
        Me.DataGridViewTextBoxColumn156.HeaderText = "MIGstPer"
        Me.DataGridViewTextBoxColumn156.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        Me.DataGridViewTextBoxColumn156.Visible = False
        Me.DataGridViewTextBoxColumn156.Width = 125
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "MIgstAmtTotal"
        Me.DataGridViewTextBoxColumn157.HeaderText = "MIgstAmtTotal"
        Me.DataGridViewTextBoxColumn157.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        Me.DataGridViewTextBoxColumn157.Visible = False
        Me.DataGridViewTextBoxColumn157.Width = 125
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "MCessPer"
        Me.DataGridViewTextBoxColumn158.HeaderText = "MCessPer"
        Me.DataGridViewTextBoxColumn158.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        Me.DataGridViewTextBoxColumn158.Visible = False
        Me.DataGridViewTextBoxColumn158.Width = 125
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "MCessAmtTotal"
        Me.DataGridViewTextBoxColumn159.HeaderText = "MCessAmtTotal"
        Me.DataGridViewTextBoxColumn159.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        Me.DataGridViewTextBoxColumn159.Visible = False
        Me.DataGridViewTextBoxColumn159.Width = 125
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "MGrandTotal"
        Me.DataGridViewTextBoxColumn160.HeaderText = "MGrandTotal"
        Me.DataGridViewTextBoxColumn160.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        Me.DataGridViewTextBoxColumn160.Visible = False
        Me.DataGridViewTextBoxColumn160.Width = 125
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "MDiscountTotal"
        Me.DataGridViewTextBoxColumn161.HeaderText = "MDiscountTotal"
        Me.DataGridViewTextBoxColumn161.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        Me.DataGridViewTextBoxColumn161.Visible = False
        Me.DataGridViewTextBoxColumn161.Width = 125
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "MTaxableTotal"
        Me.DataGridViewTextBoxColumn162.HeaderText = "MTaxableTotal"
        Me.DataGridViewTextBoxColumn162.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        Me.DataGridViewTextBoxColumn162.Visible = False
        Me.DataGridViewTextBoxColumn162.Width = 125
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "MTaxTotal"
        Me.DataGridViewTextBoxColumn163.HeaderText = "MTaxTotal"
        Me.DataGridViewTextBoxColumn163.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        Me.DataGridViewTextBoxColumn163.Visible = False
        Me.DataGridViewTextBoxColumn163.Width = 125
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "MNetTotal"
        Me.DataGridViewTextBoxColumn164.HeaderText = "NetTotal"
        Me.DataGridViewTextBoxColumn164.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        Me.DataGridViewTextBoxColumn164.ReadOnly = True
        Me.DataGridViewTextBoxColumn164.Width = 80
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "MCostRate"
        Me.DataGridViewTextBoxColumn165.HeaderText = "MCostRate"
        Me.DataGridViewTextBoxColumn165.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        Me.DataGridViewTextBoxColumn165.Visible = False
        Me.DataGridViewTextBoxColumn165.Width = 125
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "MSalesRate"
        Me.DataGridViewTextBoxColumn166.HeaderText = "MSalesRate"
        Me.DataGridViewTextBoxColumn166.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        Me.DataGridViewTextBoxColumn166.Visible = False
        Me.DataGridViewTextBoxColumn166.Width = 125
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "MWholeSaleRate"
        Me.DataGridViewTextBoxColumn167.HeaderText = "MWholeSaleRate"
        Me.DataGridViewTextBoxColumn167.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        Me.DataGridViewTextBoxColumn167.Visible = False
        Me.DataGridViewTextBoxColumn167.Width = 125
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "MMrpRate"
        Me.DataGridViewTextBoxColumn168.HeaderText = "MMrpRate"
        Me.DataGridViewTextBoxColumn168.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        Me.DataGridViewTextBoxColumn168.Visible = False
        Me.DataGridViewTextBoxColumn168.Width = 125
        '
        'DataGridViewTextBoxColumn169
        '
        Me.DataGridViewTextBoxColumn169.DataPropertyName = "MProfitPerQty"
        Me.DataGridViewTextBoxColumn169.HeaderText = "MProfitPerQty"
        Me.DataGridViewTextBoxColumn169.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        Me.DataGridViewTextBoxColumn169.Visible = False
        Me.DataGridViewTextBoxColumn169.Width = 125
        '
        'DataGridViewTextBoxColumn170
        '
        Me.DataGridViewTextBoxColumn170.DataPropertyName = "MProfitTotal"
        Me.DataGridViewTextBoxColumn170.HeaderText = "MProfitTotal"
        Me.DataGridViewTextBoxColumn170.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        Me.DataGridViewTextBoxColumn170.Visible = False
        Me.DataGridViewTextBoxColumn170.Width = 125
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "MLineDescription"
        Me.DataGridViewTextBoxColumn171.HeaderText = "MLineDescription"
        Me.DataGridViewTextBoxColumn171.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        Me.DataGridViewTextBoxColumn171.Visible = False
        Me.DataGridViewTextBoxColumn171.Width = 125
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.DataPropertyName = "MProcessingStatus"
        Me.DataGridViewTextBoxColumn172.HeaderText = "MProcessingStatus"
        Me.DataGridViewTextBoxColumn172.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        Me.DataGridViewTextBoxColumn172.Visible = False
        Me.DataGridViewTextBoxColumn172.Width = 125
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.DataPropertyName = "MBatchStatus"
        Me.DataGridViewTextBoxColumn173.HeaderText = "MBatchStatus"
        Me.DataGridViewTextBoxColumn173.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        Me.DataGridViewTextBoxColumn173.Visible = False
        Me.DataGridViewTextBoxColumn173.Width = 125
        '
        'DataGridViewTextBoxColumn174
        '
        Me.DataGridViewTextBoxColumn174.DataPropertyName = "MUnitConvStatus"
        Me.DataGridViewTextBoxColumn174.HeaderText = "MUnitConvStatus"
        Me.DataGridViewTextBoxColumn174.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        Me.DataGridViewTextBoxColumn174.Visible = False
        Me.DataGridViewTextBoxColumn174.Width = 125
        '
        'DataGridViewTextBoxColumn176
        '
        Me.DataGridViewTextBoxColumn176.DataPropertyName = "MDestinationBranch"
        Me.DataGridViewTextBoxColumn176.HeaderText = "MDestinationBranch"
        Me.DataGridViewTextBoxColumn176.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176"
        Me.DataGridViewTextBoxColumn176.Visible = False
        Me.DataGridViewTextBoxColumn176.Width = 125
        '
        'DataGridViewTextBoxColumn177
        '
        Me.DataGridViewTextBoxColumn177.DataPropertyName = "MTransactionBranch"
        Me.DataGridViewTextBoxColumn177.HeaderText = "MTransactionBranch"
        Me.DataGridViewTextBoxColumn177.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        Me.DataGridViewTextBoxColumn177.Visible = False
        Me.DataGridViewTextBoxColumn177.Width = 125
        '
        'DataGridViewTextBoxColumn178
        '
        Me.DataGridViewTextBoxColumn178.DataPropertyName = "MProcessStatus"
        Me.DataGridViewTextBoxColumn178.FalseValue = "Non Imported"
        Me.DataGridViewTextBoxColumn178.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn178.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn178.Name = "DataGridViewTextBoxColumn178"
        Me.DataGridViewTextBoxColumn178.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn178.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn178.TrueValue = "Imported"
        Me.DataGridViewTextBoxColumn178.Width = 60
        '
        'MBatchPackingDt
        '
        Me.MBatchPackingDt.DataPropertyName = "MBatchPackingDt"
        Me.MBatchPackingDt.HeaderText = "MBatchPackingDt"
        Me.MBatchPackingDt.MinimumWidth = 6
        Me.MBatchPackingDt.Name = "MBatchPackingDt"
        Me.MBatchPackingDt.Visible = False
        Me.MBatchPackingDt.Width = 125
        '
        'MItemDescription
        '
        Me.MItemDescription.DataPropertyName = "MItemDescription"
        Me.MItemDescription.HeaderText = "MItemDescription"
        Me.MItemDescription.MinimumWidth = 6
        Me.MItemDescription.Name = "MItemDescription"
        Me.MItemDescription.Visible = False
        Me.MItemDescription.Width = 125
        '
        'MImportingReference
        '
        Me.MImportingReference.DataPropertyName = "MImportingReference"
        Me.MImportingReference.HeaderText = "MImportingReference"
        Me.MImportingReference.MinimumWidth = 6
        Me.MImportingReference.Name = "MImportingReference"
        Me.MImportingReference.Visible = False
        Me.MImportingReference.Width = 125
        '
        'MPartyItemReference
        '
        Me.MPartyItemReference.DataPropertyName = "MPartyItemReference"
        Me.MPartyItemReference.HeaderText = "MPartyItemReference"
        Me.MPartyItemReference.MinimumWidth = 6
        Me.MPartyItemReference.Name = "MPartyItemReference"
        Me.MPartyItemReference.Visible = False
        Me.MPartyItemReference.Width = 125
        '
        'MWarranty
        '
        Me.MWarranty.DataPropertyName = "MWarranty"
        Me.MWarranty.HeaderText = "MWarranty"
        Me.MWarranty.MinimumWidth = 6
        Me.MWarranty.Name = "MWarranty"
        Me.MWarranty.Visible = False
        Me.MWarranty.Width = 125
        '
        'MCountryOfOrigin
        '
        Me.MCountryOfOrigin.DataPropertyName = "MCountryOfOrigin"
        Me.MCountryOfOrigin.HeaderText = "MCountryOfOrigin"
        Me.MCountryOfOrigin.MinimumWidth = 6
        Me.MCountryOfOrigin.Name = "MCountryOfOrigin"
        Me.MCountryOfOrigin.Visible = False
        Me.MCountryOfOrigin.Width = 125
        '
        'MCustomize1
        '
        Me.MCustomize1.DataPropertyName = "MCustomize1"
        Me.MCustomize1.HeaderText = "MCustomize1"
        Me.MCustomize1.MinimumWidth = 6
        Me.MCustomize1.Name = "MCustomize1"
        Me.MCustomize1.Visible = False
        Me.MCustomize1.Width = 125
        '
        'MCustomize2
        '
        Me.MCustomize2.DataPropertyName = "MCustomize2"
        Me.MCustomize2.HeaderText = "MCustomize2"
        Me.MCustomize2.MinimumWidth = 6
        Me.MCustomize2.Name = "MCustomize2"
        Me.MCustomize2.Visible = False
        Me.MCustomize2.Width = 125
        '
        'MCustomize3
        '
        Me.MCustomize3.DataPropertyName = "MCustomize3"
        Me.MCustomize3.HeaderText = "MCustomize3"
        Me.MCustomize3.MinimumWidth = 6
        Me.MCustomize3.Name = "MCustomize3"
        Me.MCustomize3.Visible = False
        Me.MCustomize3.Width = 125
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TransactionSingleTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionSingleTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.TransactionSingleTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TransactionSingleTBLDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn118, Me.MSVoucherName, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn123, Me.MSProcessStatus, Me.MSStkLocation, Me.DataGridViewTextBoxColumn1, Me.MSParyt})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionSingleTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle15
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(117, 60)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        Me.TransactionSingleTBLDataGridView.ReadOnly = True
        Me.TransactionSingleTBLDataGridView.RowHeadersVisible = False
        Me.TransactionSingleTBLDataGridView.RowHeadersWidth = 51
        Me.TransactionSingleTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(444, 501)
        Me.TransactionSingleTBLDataGridView.TabIndex = 377
        Me.TransactionSingleTBLDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn118.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn118.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.ReadOnly = True
        Me.DataGridViewTextBoxColumn118.Width = 80
        '
        'MSVoucherName
        '
        Me.MSVoucherName.DataPropertyName = "MSVoucherName"
        Me.MSVoucherName.HeaderText = "Voucher"
        Me.MSVoucherName.MinimumWidth = 6
        Me.MSVoucherName.Name = "MSVoucherName"
        Me.MSVoucherName.ReadOnly = True
        Me.MSVoucherName.Visible = False
        Me.MSVoucherName.Width = 80
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn114.HeaderText = "Invoice"
        Me.DataGridViewTextBoxColumn114.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.ReadOnly = True
        Me.DataGridViewTextBoxColumn114.Width = 80
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "MSReference"
        Me.DataGridViewTextBoxColumn117.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn117.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.ReadOnly = True
        Me.DataGridViewTextBoxColumn117.Width = 80
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "MSBranch"
        Me.DataGridViewTextBoxColumn123.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn123.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        Me.DataGridViewTextBoxColumn123.ReadOnly = True
        Me.DataGridViewTextBoxColumn123.Visible = False
        Me.DataGridViewTextBoxColumn123.Width = 80
        '
        'MSProcessStatus
        '
        Me.MSProcessStatus.DataPropertyName = "MSProcessStatus"
        Me.MSProcessStatus.HeaderText = "ProcessStatus"
        Me.MSProcessStatus.MinimumWidth = 6
        Me.MSProcessStatus.Name = "MSProcessStatus"
        Me.MSProcessStatus.ReadOnly = True
        Me.MSProcessStatus.Visible = False
        Me.MSProcessStatus.Width = 125
        '
        'MSStkLocation
        '
        Me.MSStkLocation.DataPropertyName = "MSStkLocation"
        Me.MSStkLocation.HeaderText = "Stk Location"
        Me.MSStkLocation.MinimumWidth = 6
        Me.MSStkLocation.Name = "MSStkLocation"
        Me.MSStkLocation.ReadOnly = True
        Me.MSStkLocation.Visible = False
        Me.MSStkLocation.Width = 125
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MSProcessStatus"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'MSParyt
        '
        Me.MSParyt.DataPropertyName = "MSParyt"
        Me.MSParyt.HeaderText = "Party"
        Me.MSParyt.Name = "MSParyt"
        Me.MSParyt.ReadOnly = True
        '
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ProcessBtn
        '
        Me.ProcessBtn.BackColor = System.Drawing.Color.Teal
        Me.ProcessBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ProcessBtn.Enabled = False
        Me.ProcessBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ProcessBtn.FlatAppearance.BorderSize = 0
        Me.ProcessBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ProcessBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ProcessBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProcessBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ProcessBtn.ForeColor = System.Drawing.Color.White
        Me.ProcessBtn.Location = New System.Drawing.Point(978, 592)
        Me.ProcessBtn.Name = "ProcessBtn"
        Me.ProcessBtn.Size = New System.Drawing.Size(224, 34)
        Me.ProcessBtn.TabIndex = 364
        Me.ProcessBtn.Text = "Import    >>"
        Me.ProcessBtn.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Teal
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.Location = New System.Drawing.Point(33, 334)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(141, 176)
        Me.Button26.TabIndex = 375
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button26.UseVisualStyleBackColor = False
        '
        'PurchaseOrderBtn
        '
        Me.PurchaseOrderBtn.BackColor = System.Drawing.Color.Teal
        Me.PurchaseOrderBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PurchaseOrderBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PurchaseOrderBtn.FlatAppearance.BorderSize = 0
        Me.PurchaseOrderBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.PurchaseOrderBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PurchaseOrderBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PurchaseOrderBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.PurchaseOrderBtn.ForeColor = System.Drawing.Color.White
        Me.PurchaseOrderBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PurchaseOrderBtn.Location = New System.Drawing.Point(33, 272)
        Me.PurchaseOrderBtn.Name = "PurchaseOrderBtn"
        Me.PurchaseOrderBtn.Size = New System.Drawing.Size(141, 30)
        Me.PurchaseOrderBtn.TabIndex = 374
        Me.PurchaseOrderBtn.Text = "Purchase Order"
        Me.PurchaseOrderBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PurchaseOrderBtn.UseVisualStyleBackColor = False
        '
        'ReceiptNoteBtn
        '
        Me.ReceiptNoteBtn.BackColor = System.Drawing.Color.Teal
        Me.ReceiptNoteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ReceiptNoteBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ReceiptNoteBtn.FlatAppearance.BorderSize = 0
        Me.ReceiptNoteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ReceiptNoteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ReceiptNoteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReceiptNoteBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ReceiptNoteBtn.ForeColor = System.Drawing.Color.White
        Me.ReceiptNoteBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ReceiptNoteBtn.Location = New System.Drawing.Point(33, 241)
        Me.ReceiptNoteBtn.Name = "ReceiptNoteBtn"
        Me.ReceiptNoteBtn.Size = New System.Drawing.Size(141, 30)
        Me.ReceiptNoteBtn.TabIndex = 373
        Me.ReceiptNoteBtn.Text = "Receipt Note"
        Me.ReceiptNoteBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ReceiptNoteBtn.UseVisualStyleBackColor = False
        '
        'JobcardBtn
        '
        Me.JobcardBtn.BackColor = System.Drawing.Color.Teal
        Me.JobcardBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.JobcardBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.JobcardBtn.FlatAppearance.BorderSize = 0
        Me.JobcardBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.JobcardBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.JobcardBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JobcardBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.JobcardBtn.ForeColor = System.Drawing.Color.White
        Me.JobcardBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.JobcardBtn.Location = New System.Drawing.Point(33, 210)
        Me.JobcardBtn.Name = "JobcardBtn"
        Me.JobcardBtn.Size = New System.Drawing.Size(141, 30)
        Me.JobcardBtn.TabIndex = 372
        Me.JobcardBtn.Text = "Job Card"
        Me.JobcardBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.JobcardBtn.UseVisualStyleBackColor = False
        '
        'SalesOrderBtn
        '
        Me.SalesOrderBtn.BackColor = System.Drawing.Color.Teal
        Me.SalesOrderBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SalesOrderBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SalesOrderBtn.FlatAppearance.BorderSize = 0
        Me.SalesOrderBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SalesOrderBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SalesOrderBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesOrderBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.SalesOrderBtn.ForeColor = System.Drawing.Color.White
        Me.SalesOrderBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SalesOrderBtn.Location = New System.Drawing.Point(33, 179)
        Me.SalesOrderBtn.Name = "SalesOrderBtn"
        Me.SalesOrderBtn.Size = New System.Drawing.Size(141, 30)
        Me.SalesOrderBtn.TabIndex = 371
        Me.SalesOrderBtn.Text = "Sales Order"
        Me.SalesOrderBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SalesOrderBtn.UseVisualStyleBackColor = False
        '
        'ImpQotBtn
        '
        Me.ImpQotBtn.BackColor = System.Drawing.Color.Teal
        Me.ImpQotBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ImpQotBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ImpQotBtn.FlatAppearance.BorderSize = 0
        Me.ImpQotBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ImpQotBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ImpQotBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImpQotBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ImpQotBtn.ForeColor = System.Drawing.Color.White
        Me.ImpQotBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImpQotBtn.Location = New System.Drawing.Point(33, 148)
        Me.ImpQotBtn.Name = "ImpQotBtn"
        Me.ImpQotBtn.Size = New System.Drawing.Size(141, 30)
        Me.ImpQotBtn.TabIndex = 370
        Me.ImpQotBtn.Text = "Quotation"
        Me.ImpQotBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImpQotBtn.UseVisualStyleBackColor = False
        '
        'DeliveryNoteBtn
        '
        Me.DeliveryNoteBtn.BackColor = System.Drawing.Color.Teal
        Me.DeliveryNoteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DeliveryNoteBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DeliveryNoteBtn.FlatAppearance.BorderSize = 0
        Me.DeliveryNoteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DeliveryNoteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DeliveryNoteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeliveryNoteBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.DeliveryNoteBtn.ForeColor = System.Drawing.Color.White
        Me.DeliveryNoteBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeliveryNoteBtn.Location = New System.Drawing.Point(33, 117)
        Me.DeliveryNoteBtn.Name = "DeliveryNoteBtn"
        Me.DeliveryNoteBtn.Size = New System.Drawing.Size(141, 30)
        Me.DeliveryNoteBtn.TabIndex = 369
        Me.DeliveryNoteBtn.Text = "Delivery Note"
        Me.DeliveryNoteBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeliveryNoteBtn.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Teal
        Me.Label45.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(19, 12)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(187, 24)
        Me.Label45.TabIndex = 367
        Me.Label45.Text = "Sales Order Taking"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(1114, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(101, 50)
        Me.Button2.TabIndex = 366
        Me.Button2.Text = "X"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TransactionSingleTBLBindingNavigator
        '
        Me.TransactionSingleTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TransactionSingleTBLBindingNavigator.BindingSource = Me.TransactionSingleTBLBindingSource
        Me.TransactionSingleTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TransactionSingleTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TransactionSingleTBLBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.TransactionSingleTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TransactionSingleTBLBindingNavigatorSaveItem})
        Me.TransactionSingleTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TransactionSingleTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TransactionSingleTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TransactionSingleTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TransactionSingleTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TransactionSingleTBLBindingNavigator.Name = "TransactionSingleTBLBindingNavigator"
        Me.TransactionSingleTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TransactionSingleTBLBindingNavigator.Size = New System.Drawing.Size(1216, 27)
        Me.TransactionSingleTBLBindingNavigator.TabIndex = 397
        Me.TransactionSingleTBLBindingNavigator.Text = "BindingNavigator1"
        Me.TransactionSingleTBLBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 24)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'TransactionSingleTBLBindingNavigatorSaveItem
        '
        Me.TransactionSingleTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("TransactionSingleTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Name = "TransactionSingleTBLBindingNavigatorSaveItem"
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(24, 24)
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1215, 50)
        Me.Panel2.TabIndex = 398
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1227, 703)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(55, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1215, 573)
        Me.ShapeContainer1.TabIndex = 399
        Me.ShapeContainer1.TabStop = False
        '
        'QtyDisplay
        '
        Me.QtyDisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.QtyDisplay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.QtyDisplay.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.QtyDisplay.FlatAppearance.BorderSize = 0
        Me.QtyDisplay.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.QtyDisplay.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.QtyDisplay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QtyDisplay.ForeColor = System.Drawing.Color.White
        Me.QtyDisplay.Location = New System.Drawing.Point(444, 705)
        Me.QtyDisplay.Name = "QtyDisplay"
        Me.QtyDisplay.Size = New System.Drawing.Size(123, 25)
        Me.QtyDisplay.TabIndex = 400
        Me.QtyDisplay.Text = "0"
        Me.QtyDisplay.UseVisualStyleBackColor = False
        Me.QtyDisplay.Visible = False
        '
        'ChkCount
        '
        Me.ChkCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ChkCount.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ChkCount.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ChkCount.FlatAppearance.BorderSize = 0
        Me.ChkCount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ChkCount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ChkCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChkCount.ForeColor = System.Drawing.Color.White
        Me.ChkCount.Location = New System.Drawing.Point(371, 692)
        Me.ChkCount.Name = "ChkCount"
        Me.ChkCount.Size = New System.Drawing.Size(67, 25)
        Me.ChkCount.TabIndex = 401
        Me.ChkCount.Text = "0"
        Me.ChkCount.UseVisualStyleBackColor = False
        Me.ChkCount.Visible = False
        '
        'PrefixTextBox
        '
        Me.PrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Prefix", True))
        Me.PrefixTextBox.Enabled = False
        Me.PrefixTextBox.Location = New System.Drawing.Point(656, 679)
        Me.PrefixTextBox.Name = "PrefixTextBox"
        Me.PrefixTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrefixTextBox.TabIndex = 1
        '
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'SuffixTextBox
        '
        Me.SuffixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "Suffix", True))
        Me.SuffixTextBox.Enabled = False
        Me.SuffixTextBox.Location = New System.Drawing.Point(656, 714)
        Me.SuffixTextBox.Name = "SuffixTextBox"
        Me.SuffixTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SuffixTextBox.TabIndex = 3
        '
        'SalesBtn
        '
        Me.SalesBtn.BackColor = System.Drawing.Color.Teal
        Me.SalesBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SalesBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SalesBtn.FlatAppearance.BorderSize = 0
        Me.SalesBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SalesBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SalesBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.SalesBtn.ForeColor = System.Drawing.Color.White
        Me.SalesBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SalesBtn.Location = New System.Drawing.Point(33, 303)
        Me.SalesBtn.Name = "SalesBtn"
        Me.SalesBtn.Size = New System.Drawing.Size(141, 30)
        Me.SalesBtn.TabIndex = 402
        Me.SalesBtn.Text = "Sales"
        Me.SalesBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SalesBtn.UseVisualStyleBackColor = False
        '
        'MSStkLocationTextBox
        '
        Me.MSStkLocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionSingleTBLBindingSource, "MSStkLocation", True))
        Me.MSStkLocationTextBox.Enabled = False
        Me.MSStkLocationTextBox.Location = New System.Drawing.Point(816, 695)
        Me.MSStkLocationTextBox.Name = "MSStkLocationTextBox"
        Me.MSStkLocationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MSStkLocationTextBox.TabIndex = 1
        '
        'FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip
        '
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSVoucherTypeToolStripLabel, Me.MSVoucherTypeToolStripTextBox, Me.MSParytToolStripLabel, Me.MSParytToolStripTextBox, Me.MSBranchToolStripLabel, Me.MSBranchToolStripTextBox, Me.MSProcessStatusToolStripLabel, Me.MSProcessStatusToolStripTextBox, Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton})
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Name = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip"
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Size = New System.Drawing.Size(1215, 25)
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.TabIndex = 403
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Text = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip"
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Visible = False
        '
        'MSVoucherTypeToolStripLabel
        '
        Me.MSVoucherTypeToolStripLabel.Name = "MSVoucherTypeToolStripLabel"
        Me.MSVoucherTypeToolStripLabel.Size = New System.Drawing.Size(94, 22)
        Me.MSVoucherTypeToolStripLabel.Text = "MSVoucherType:"
        '
        'MSVoucherTypeToolStripTextBox
        '
        Me.MSVoucherTypeToolStripTextBox.Name = "MSVoucherTypeToolStripTextBox"
        Me.MSVoucherTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSParytToolStripLabel
        '
        Me.MSParytToolStripLabel.Name = "MSParytToolStripLabel"
        Me.MSParytToolStripLabel.Size = New System.Drawing.Size(54, 22)
        Me.MSParytToolStripLabel.Text = "MSParyt:"
        '
        'MSParytToolStripTextBox
        '
        Me.MSParytToolStripTextBox.Name = "MSParytToolStripTextBox"
        Me.MSParytToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSBranchToolStripLabel
        '
        Me.MSBranchToolStripLabel.Name = "MSBranchToolStripLabel"
        Me.MSBranchToolStripLabel.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel.Text = "MSBranch:"
        '
        'MSBranchToolStripTextBox
        '
        Me.MSBranchToolStripTextBox.Name = "MSBranchToolStripTextBox"
        Me.MSBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSProcessStatusToolStripLabel
        '
        Me.MSProcessStatusToolStripLabel.Name = "MSProcessStatusToolStripLabel"
        Me.MSProcessStatusToolStripLabel.Size = New System.Drawing.Size(99, 22)
        Me.MSProcessStatusToolStripLabel.Text = "MSProcessStatus:"
        '
        'MSProcessStatusToolStripTextBox
        '
        Me.MSProcessStatusToolStripTextBox.Name = "MSProcessStatusToolStripTextBox"
        Me.MSProcessStatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton
        '
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Name = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton"
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Size = New System.Drawing.Size(310, 22)
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Text = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatus"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Crimson
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(45, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(89, 17)
        Me.RadioButton1.TabIndex = 405
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Non Imported"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Crimson
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(33, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(141, 106)
        Me.Button1.TabIndex = 406
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Crimson
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(45, 66)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton2.TabIndex = 407
        Me.RadioButton2.Text = "Imported"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(569, 48)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(10, 525)
        Me.Button3.TabIndex = 408
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'FillByMSVoucherTypeMSParytMSBranchToolStrip
        '
        Me.FillByMSVoucherTypeMSParytMSBranchToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.FillByMSVoucherTypeMSParytMSBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSVoucherTypeToolStripLabel1, Me.MSVoucherTypeToolStripTextBox1, Me.MSParytToolStripLabel1, Me.MSParytToolStripTextBox1, Me.MSBranchToolStripLabel1, Me.MSBranchToolStripTextBox1, Me.FillByMSVoucherTypeMSParytMSBranchToolStripButton})
        Me.FillByMSVoucherTypeMSParytMSBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSVoucherTypeMSParytMSBranchToolStrip.Name = "FillByMSVoucherTypeMSParytMSBranchToolStrip"
        Me.FillByMSVoucherTypeMSParytMSBranchToolStrip.Size = New System.Drawing.Size(1215, 25)
        Me.FillByMSVoucherTypeMSParytMSBranchToolStrip.TabIndex = 409
        Me.FillByMSVoucherTypeMSParytMSBranchToolStrip.Text = "FillByMSVoucherTypeMSParytMSBranchToolStrip"
        Me.FillByMSVoucherTypeMSParytMSBranchToolStrip.Visible = False
        '
        'MSVoucherTypeToolStripLabel1
        '
        Me.MSVoucherTypeToolStripLabel1.Name = "MSVoucherTypeToolStripLabel1"
        Me.MSVoucherTypeToolStripLabel1.Size = New System.Drawing.Size(94, 22)
        Me.MSVoucherTypeToolStripLabel1.Text = "MSVoucherType:"
        '
        'MSVoucherTypeToolStripTextBox1
        '
        Me.MSVoucherTypeToolStripTextBox1.Name = "MSVoucherTypeToolStripTextBox1"
        Me.MSVoucherTypeToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'MSParytToolStripLabel1
        '
        Me.MSParytToolStripLabel1.Name = "MSParytToolStripLabel1"
        Me.MSParytToolStripLabel1.Size = New System.Drawing.Size(54, 22)
        Me.MSParytToolStripLabel1.Text = "MSParyt:"
        '
        'MSParytToolStripTextBox1
        '
        Me.MSParytToolStripTextBox1.Name = "MSParytToolStripTextBox1"
        Me.MSParytToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'MSBranchToolStripLabel1
        '
        Me.MSBranchToolStripLabel1.Name = "MSBranchToolStripLabel1"
        Me.MSBranchToolStripLabel1.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel1.Text = "MSBranch:"
        '
        'MSBranchToolStripTextBox1
        '
        Me.MSBranchToolStripTextBox1.Name = "MSBranchToolStripTextBox1"
        Me.MSBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMSVoucherTypeMSParytMSBranchToolStripButton
        '
        Me.FillByMSVoucherTypeMSParytMSBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSVoucherTypeMSParytMSBranchToolStripButton.Name = "FillByMSVoucherTypeMSParytMSBranchToolStripButton"
        Me.FillByMSVoucherTypeMSParytMSBranchToolStripButton.Size = New System.Drawing.Size(221, 22)
        Me.FillByMSVoucherTypeMSParytMSBranchToolStripButton.Text = "FillByMSVoucherTypeMSParytMSBranch"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.Color.Crimson
        Me.RadioButton3.ForeColor = System.Drawing.Color.White
        Me.RadioButton3.Location = New System.Drawing.Point(45, 90)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(36, 17)
        Me.RadioButton3.TabIndex = 411
        Me.RadioButton3.Text = "All"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'StatusTxt
        '
        Me.StatusTxt.Location = New System.Drawing.Point(19, 36)
        Me.StatusTxt.Name = "StatusTxt"
        Me.StatusTxt.Size = New System.Drawing.Size(100, 20)
        Me.StatusTxt.TabIndex = 412
        '
        'importcountlbl
        '
        Me.importcountlbl.AutoSize = True
        Me.importcountlbl.Location = New System.Drawing.Point(16, 17)
        Me.importcountlbl.Name = "importcountlbl"
        Me.importcountlbl.Size = New System.Drawing.Size(13, 13)
        Me.importcountlbl.TabIndex = 413
        Me.importcountlbl.Text = "0"
        '
        'nonimportcountlbl
        '
        Me.nonimportcountlbl.AutoSize = True
        Me.nonimportcountlbl.Location = New System.Drawing.Point(80, 17)
        Me.nonimportcountlbl.Name = "nonimportcountlbl"
        Me.nonimportcountlbl.Size = New System.Drawing.Size(13, 13)
        Me.nonimportcountlbl.TabIndex = 414
        Me.nonimportcountlbl.Text = "0"
        '
        'FillByMVoucherNameMPartyMBranchToolStrip
        '
        Me.FillByMVoucherNameMPartyMBranchToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.FillByMVoucherNameMPartyMBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MVoucherNameToolStripLabel1, Me.MVoucherNameToolStripTextBox1, Me.MPartyToolStripLabel1, Me.MPartyToolStripTextBox1, Me.MBranchToolStripLabel1, Me.MBranchToolStripTextBox1, Me.FillByMVoucherNameMPartyMBranchToolStripButton})
        Me.FillByMVoucherNameMPartyMBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMVoucherNameMPartyMBranchToolStrip.Name = "FillByMVoucherNameMPartyMBranchToolStrip"
        Me.FillByMVoucherNameMPartyMBranchToolStrip.Size = New System.Drawing.Size(1215, 25)
        Me.FillByMVoucherNameMPartyMBranchToolStrip.TabIndex = 416
        Me.FillByMVoucherNameMPartyMBranchToolStrip.Text = "FillByMVoucherNameMPartyMBranchToolStrip"
        Me.FillByMVoucherNameMPartyMBranchToolStrip.Visible = False
        '
        'MVoucherNameToolStripLabel1
        '
        Me.MVoucherNameToolStripLabel1.Name = "MVoucherNameToolStripLabel1"
        Me.MVoucherNameToolStripLabel1.Size = New System.Drawing.Size(96, 22)
        Me.MVoucherNameToolStripLabel1.Text = "MVoucherName:"
        '
        'MVoucherNameToolStripTextBox1
        '
        Me.MVoucherNameToolStripTextBox1.Name = "MVoucherNameToolStripTextBox1"
        Me.MVoucherNameToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'MPartyToolStripLabel1
        '
        Me.MPartyToolStripLabel1.Name = "MPartyToolStripLabel1"
        Me.MPartyToolStripLabel1.Size = New System.Drawing.Size(48, 22)
        Me.MPartyToolStripLabel1.Text = "MParty:"
        '
        'MPartyToolStripTextBox1
        '
        Me.MPartyToolStripTextBox1.Name = "MPartyToolStripTextBox1"
        Me.MPartyToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'MBranchToolStripLabel1
        '
        Me.MBranchToolStripLabel1.Name = "MBranchToolStripLabel1"
        Me.MBranchToolStripLabel1.Size = New System.Drawing.Size(58, 22)
        Me.MBranchToolStripLabel1.Text = "MBranch:"
        '
        'MBranchToolStripTextBox1
        '
        Me.MBranchToolStripTextBox1.Name = "MBranchToolStripTextBox1"
        Me.MBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMVoucherNameMPartyMBranchToolStripButton
        '
        Me.FillByMVoucherNameMPartyMBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMVoucherNameMPartyMBranchToolStripButton.Name = "FillByMVoucherNameMPartyMBranchToolStripButton"
        Me.FillByMVoucherNameMPartyMBranchToolStripButton.Size = New System.Drawing.Size(211, 22)
        Me.FillByMVoucherNameMPartyMBranchToolStripButton.Text = "FillByMVoucherNameMPartyMBranch"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.Color.Crimson
        Me.RadioButton4.ForeColor = System.Drawing.Color.White
        Me.RadioButton4.Location = New System.Drawing.Point(45, 43)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(105, 17)
        Me.RadioButton4.TabIndex = 417
        Me.RadioButton4.Text = "Partially Imported"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.nonimportcountlbl)
        Me.GroupBox1.Controls.Add(Me.importcountlbl)
        Me.GroupBox1.Controls.Add(Me.StatusTxt)
        Me.GroupBox1.Location = New System.Drawing.Point(1004, 703)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(141, 14)
        Me.GroupBox1.TabIndex = 418
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PartialImportCalculation"
        '
        'SelectAllBtn
        '
        Me.SelectAllBtn.BackColor = System.Drawing.Color.Teal
        Me.SelectAllBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SelectAllBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SelectAllBtn.FlatAppearance.BorderSize = 0
        Me.SelectAllBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SelectAllBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SelectAllBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectAllBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.SelectAllBtn.ForeColor = System.Drawing.Color.White
        Me.SelectAllBtn.Location = New System.Drawing.Point(588, 592)
        Me.SelectAllBtn.Name = "SelectAllBtn"
        Me.SelectAllBtn.Size = New System.Drawing.Size(104, 34)
        Me.SelectAllBtn.TabIndex = 419
        Me.SelectAllBtn.Text = "Select All"
        Me.SelectAllBtn.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.PurchaseOrderBtn)
        Me.Panel1.Controls.Add(Me.RadioButton4)
        Me.Panel1.Controls.Add(Me.ReceiptNoteBtn)
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.Button26)
        Me.Panel1.Controls.Add(Me.JobcardBtn)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.ImpQotBtn)
        Me.Panel1.Controls.Add(Me.DeliveryNoteBtn)
        Me.Panel1.Controls.Add(Me.SalesOrderBtn)
        Me.Panel1.Controls.Add(Me.SalesBtn)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(117, 600)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(196, 12)
        Me.Panel1.TabIndex = 420
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Teal
        Me.Panel3.Controls.Add(Me.OrderPnl)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.RadioButton8)
        Me.Panel3.Controls.Add(Me.RadioButton7)
        Me.Panel3.Controls.Add(Me.RadioButton6)
        Me.Panel3.Controls.Add(Me.RadioButton5)
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.TabControl1)
        Me.Panel3.Controls.Add(Me.ReportBtn)
        Me.Panel3.Controls.Add(Me.OrderTakingBtn)
        Me.Panel3.Location = New System.Drawing.Point(0, 48)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1215, 525)
        Me.Panel3.TabIndex = 421
        '
        'OrderPnl
        '
        Me.OrderPnl.BackColor = System.Drawing.Color.CadetBlue
        Me.OrderPnl.Controls.Add(Me.Panel4)
        Me.OrderPnl.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.OrderPnl.Controls.Add(Me.Button29)
        Me.OrderPnl.Controls.Add(Me.ItemSearchModeComboBox)
        Me.OrderPnl.Controls.Add(Me.SearchText2)
        Me.OrderPnl.Controls.Add(Me.LedAreaTextBox)
        Me.OrderPnl.Controls.Add(Me.PartyAreaDelDriverTextBox1)
        Me.OrderPnl.Controls.Add(Me.LedAddressLabel1)
        Me.OrderPnl.Controls.Add(Me.Button19)
        Me.OrderPnl.Controls.Add(Me.Button18)
        Me.OrderPnl.Controls.Add(LedDefaultDiscPerLabel)
        Me.OrderPnl.Controls.Add(LedDefaultMOPLabel)
        Me.OrderPnl.Controls.Add(Me.LedDefaultDiscPerTextBox)
        Me.OrderPnl.Controls.Add(LedDefaultPricelistLabel)
        Me.OrderPnl.Controls.Add(Me.LedDefaultMOPTextBox)
        Me.OrderPnl.Controls.Add(LedTaxRegLabel)
        Me.OrderPnl.Controls.Add(Me.LedDefaultPricelistTextBox)
        Me.OrderPnl.Controls.Add(Me.LedTaxRegTextBox)
        Me.OrderPnl.Controls.Add(Me.OrderTakingBtn2)
        Me.OrderPnl.Location = New System.Drawing.Point(8, 133)
        Me.OrderPnl.Name = "OrderPnl"
        Me.OrderPnl.Size = New System.Drawing.Size(470, 376)
        Me.OrderPnl.TabIndex = 440
        Me.OrderPnl.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Controls.Add(Me.TittleHead)
        Me.Panel4.Controls.Add(Me.Button16)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(470, 45)
        Me.Panel4.TabIndex = 449
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(11, 4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(42, 36)
        Me.Button9.TabIndex = 190
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.BackColor = System.Drawing.Color.Transparent
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(60, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(128, 24)
        Me.TittleHead.TabIndex = 45
        Me.TittleHead.Text = "Order Taking"
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button16.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(376, 0)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(94, 45)
        Me.Button16.TabIndex = 41
        Me.Button16.Text = "X"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.LedgerHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle16
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(28, 98)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(422, 161)
        Me.LedgerHeadTblDataGridView.TabIndex = 448
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LedgID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LedTaxReg"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Tax Registration"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 180
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedMobNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Mob No."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Location = New System.Drawing.Point(28, 60)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(45, 32)
        Me.Button29.TabIndex = 447
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.Color.Turquoise
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Search By Name", "Search By ID", "Search By Mob"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(310, 65)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(131, 21)
        Me.ItemSearchModeComboBox.TabIndex = 445
        '
        'SearchText2
        '
        Me.SearchText2.BackColor = System.Drawing.Color.White
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.SearchText2.Location = New System.Drawing.Point(73, 60)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(377, 32)
        Me.SearchText2.TabIndex = 446
        '
        'LedAreaTextBox
        '
        Me.LedAreaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedArea", True))
        Me.LedAreaTextBox.Enabled = False
        Me.LedAreaTextBox.Location = New System.Drawing.Point(139, 266)
        Me.LedAreaTextBox.Name = "LedAreaTextBox"
        Me.LedAreaTextBox.Size = New System.Drawing.Size(311, 20)
        Me.LedAreaTextBox.TabIndex = 444
        '
        'PartyAreaDelDriverTextBox1
        '
        Me.PartyAreaDelDriverTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AreaPartyTBLBindingSource, "PartyAreaDelDriver", True))
        Me.PartyAreaDelDriverTextBox1.Enabled = False
        Me.PartyAreaDelDriverTextBox1.Location = New System.Drawing.Point(139, 291)
        Me.PartyAreaDelDriverTextBox1.Name = "PartyAreaDelDriverTextBox1"
        Me.PartyAreaDelDriverTextBox1.Size = New System.Drawing.Size(311, 20)
        Me.PartyAreaDelDriverTextBox1.TabIndex = 1
        '
        'AreaPartyTBLBindingSource
        '
        Me.AreaPartyTBLBindingSource.DataMember = "AreaPartyTBL"
        Me.AreaPartyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedAddressLabel1
        '
        Me.LedAddressLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LedAddressLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedAddress", True))
        Me.LedAddressLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LedAddressLabel1.Location = New System.Drawing.Point(897, 199)
        Me.LedAddressLabel1.Name = "LedAddressLabel1"
        Me.LedAddressLabel1.Size = New System.Drawing.Size(186, 86)
        Me.LedAddressLabel1.TabIndex = 2
        Me.LedAddressLabel1.Text = "Address"
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(28, 291)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(111, 21)
        Me.Button19.TabIndex = 443
        Me.Button19.Text = "Delivery Person"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(28, 265)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(111, 21)
        Me.Button18.TabIndex = 442
        Me.Button18.Text = "Area"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.UseVisualStyleBackColor = False
        '
        'LedDefaultDiscPerTextBox
        '
        Me.LedDefaultDiscPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedDefaultDiscPer", True))
        Me.LedDefaultDiscPerTextBox.Location = New System.Drawing.Point(983, 159)
        Me.LedDefaultDiscPerTextBox.Name = "LedDefaultDiscPerTextBox"
        Me.LedDefaultDiscPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedDefaultDiscPerTextBox.TabIndex = 1
        '
        'LedDefaultMOPTextBox
        '
        Me.LedDefaultMOPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedDefaultMOP", True))
        Me.LedDefaultMOPTextBox.Location = New System.Drawing.Point(983, 138)
        Me.LedDefaultMOPTextBox.Name = "LedDefaultMOPTextBox"
        Me.LedDefaultMOPTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedDefaultMOPTextBox.TabIndex = 1
        '
        'LedDefaultPricelistTextBox
        '
        Me.LedDefaultPricelistTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedDefaultPricelist", True))
        Me.LedDefaultPricelistTextBox.Location = New System.Drawing.Point(983, 112)
        Me.LedDefaultPricelistTextBox.Name = "LedDefaultPricelistTextBox"
        Me.LedDefaultPricelistTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedDefaultPricelistTextBox.TabIndex = 1
        '
        'LedTaxRegTextBox
        '
        Me.LedTaxRegTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedTaxReg", True))
        Me.LedTaxRegTextBox.Location = New System.Drawing.Point(983, 85)
        Me.LedTaxRegTextBox.Name = "LedTaxRegTextBox"
        Me.LedTaxRegTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedTaxRegTextBox.TabIndex = 441
        '
        'OrderTakingBtn2
        '
        Me.OrderTakingBtn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OrderTakingBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OrderTakingBtn2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OrderTakingBtn2.FlatAppearance.BorderSize = 0
        Me.OrderTakingBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.OrderTakingBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OrderTakingBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OrderTakingBtn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OrderTakingBtn2.ForeColor = System.Drawing.Color.White
        Me.OrderTakingBtn2.Location = New System.Drawing.Point(28, 318)
        Me.OrderTakingBtn2.Name = "OrderTakingBtn2"
        Me.OrderTakingBtn2.Size = New System.Drawing.Size(422, 32)
        Me.OrderTakingBtn2.TabIndex = 434
        Me.OrderTakingBtn2.Text = "Take A Sales Order"
        Me.OrderTakingBtn2.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(940, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 387)
        Me.Label4.TabIndex = 439
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(474, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 387)
        Me.Label3.TabIndex = 438
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(393, 379)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(621, 48)
        Me.Label2.TabIndex = 437
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(412, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(621, 48)
        Me.Label1.TabIndex = 436
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.ForeColor = System.Drawing.Color.White
        Me.RadioButton8.Location = New System.Drawing.Point(276, 278)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(119, 17)
        Me.RadioButton8.TabIndex = 435
        Me.RadioButton8.Text = "Customized Reports"
        Me.RadioButton8.UseVisualStyleBackColor = True
        Me.RadioButton8.Visible = False
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.ForeColor = System.Drawing.Color.White
        Me.RadioButton7.Location = New System.Drawing.Point(276, 255)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(195, 17)
        Me.RadioButton7.TabIndex = 434
        Me.RadioButton7.Text = "Non Deliverd Orders Customer Wise"
        Me.RadioButton7.UseVisualStyleBackColor = True
        Me.RadioButton7.Visible = False
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.ForeColor = System.Drawing.Color.White
        Me.RadioButton6.Location = New System.Drawing.Point(276, 232)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(173, 17)
        Me.RadioButton6.TabIndex = 433
        Me.RadioButton6.Text = "Non Deliverd Orders Area Wise"
        Me.RadioButton6.UseVisualStyleBackColor = True
        Me.RadioButton6.Visible = False
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.ForeColor = System.Drawing.Color.White
        Me.RadioButton5.Location = New System.Drawing.Point(276, 209)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(135, 17)
        Me.RadioButton5.TabIndex = 432
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Non Deliverd Orders All"
        Me.RadioButton5.UseVisualStyleBackColor = True
        Me.RadioButton5.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1090, 8)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(114, 27)
        Me.Button4.TabIndex = 423
        Me.Button4.Text = "<<  Close Reports"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(480, 108)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(484, 301)
        Me.TabControl1.TabIndex = 422
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Teal
        Me.TabPage1.Controls.Add(Me.ShowAllBtn)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(476, 272)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "AllPedingOrders"
        '
        'ShowAllBtn
        '
        Me.ShowAllBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShowAllBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ShowAllBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShowAllBtn.FlatAppearance.BorderSize = 0
        Me.ShowAllBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ShowAllBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ShowAllBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowAllBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ShowAllBtn.ForeColor = System.Drawing.Color.White
        Me.ShowAllBtn.Location = New System.Drawing.Point(153, 116)
        Me.ShowAllBtn.Name = "ShowAllBtn"
        Me.ShowAllBtn.Size = New System.Drawing.Size(193, 27)
        Me.ShowAllBtn.TabIndex = 421
        Me.ShowAllBtn.Text = "Show All Non Deliverd Orders"
        Me.ShowAllBtn.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Teal
        Me.TabPage2.Controls.Add(Me.PartyAreaDelDriverTextBox)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.AreaWiseBtn)
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(476, 272)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "PendingOrdersAreaWise"
        '
        'PartyAreaDelDriverTextBox
        '
        Me.PartyAreaDelDriverTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AreaPartyTBLBindingSource1, "PartyAreaDelDriver", True))
        Me.PartyAreaDelDriverTextBox.Location = New System.Drawing.Point(176, 105)
        Me.PartyAreaDelDriverTextBox.Name = "PartyAreaDelDriverTextBox"
        Me.PartyAreaDelDriverTextBox.Size = New System.Drawing.Size(239, 20)
        Me.PartyAreaDelDriverTextBox.TabIndex = 431
        '
        'AreaPartyTBLBindingSource1
        '
        Me.AreaPartyTBLBindingSource1.DataMember = "AreaPartyTBL"
        Me.AreaPartyTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(65, 105)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(111, 21)
        Me.Button10.TabIndex = 430
        Me.Button10.Text = "Delivery Person"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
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
        Me.Button8.Location = New System.Drawing.Point(65, 78)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(111, 21)
        Me.Button8.TabIndex = 429
        Me.Button8.Text = "Area"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'AreaWiseBtn
        '
        Me.AreaWiseBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AreaWiseBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AreaWiseBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AreaWiseBtn.FlatAppearance.BorderSize = 0
        Me.AreaWiseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AreaWiseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AreaWiseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AreaWiseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AreaWiseBtn.ForeColor = System.Drawing.Color.White
        Me.AreaWiseBtn.Location = New System.Drawing.Point(65, 138)
        Me.AreaWiseBtn.Name = "AreaWiseBtn"
        Me.AreaWiseBtn.Size = New System.Drawing.Size(350, 27)
        Me.AreaWiseBtn.TabIndex = 422
        Me.AreaWiseBtn.Text = "Show Report"
        Me.AreaWiseBtn.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.DataSource = Me.AreaPartyTBLBindingSource1
        Me.ComboBox1.DisplayMember = "PartyAreaName"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(176, 78)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(239, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Teal
        Me.TabPage3.Controls.Add(Me.Button14)
        Me.TabPage3.Controls.Add(Me.Button12)
        Me.TabPage3.Controls.Add(Me.Button11)
        Me.TabPage3.Controls.Add(Me.LedMobNoComboBox)
        Me.TabPage3.Controls.Add(Me.LedgIDComboBox)
        Me.TabPage3.Controls.Add(Me.LedNameComboBox)
        Me.TabPage3.Controls.Add(Me.CustomerWistBtn)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(476, 272)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "PendingOrdersCustomerWise"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(49, 123)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(111, 21)
        Me.Button14.TabIndex = 433
        Me.Button14.Text = "Customer Mobile No"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(49, 93)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(111, 21)
        Me.Button12.TabIndex = 431
        Me.Button12.Text = "Customer ID"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(49, 62)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(111, 21)
        Me.Button11.TabIndex = 430
        Me.Button11.Text = "Customer Name"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'LedMobNoComboBox
        '
        Me.LedMobNoComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LedMobNoComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LedMobNoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedMobNo", True))
        Me.LedMobNoComboBox.DataSource = Me.LedgerHeadTblBindingSource1
        Me.LedMobNoComboBox.DisplayMember = "LedMobNo"
        Me.LedMobNoComboBox.FormattingEnabled = True
        Me.LedMobNoComboBox.Location = New System.Drawing.Point(160, 123)
        Me.LedMobNoComboBox.Name = "LedMobNoComboBox"
        Me.LedMobNoComboBox.Size = New System.Drawing.Size(273, 21)
        Me.LedMobNoComboBox.TabIndex = 426
        '
        'LedgerHeadTblBindingSource1
        '
        Me.LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'LedgIDComboBox
        '
        Me.LedgIDComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LedgIDComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LedgIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedgID", True))
        Me.LedgIDComboBox.DataSource = Me.LedgerHeadTblBindingSource1
        Me.LedgIDComboBox.DisplayMember = "LedgID"
        Me.LedgIDComboBox.FormattingEnabled = True
        Me.LedgIDComboBox.Location = New System.Drawing.Point(160, 93)
        Me.LedgIDComboBox.Name = "LedgIDComboBox"
        Me.LedgIDComboBox.Size = New System.Drawing.Size(273, 21)
        Me.LedgIDComboBox.TabIndex = 425
        '
        'LedNameComboBox
        '
        Me.LedNameComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LedNameComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LedNameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedName", True))
        Me.LedNameComboBox.DataSource = Me.LedgerHeadTblBindingSource1
        Me.LedNameComboBox.DisplayMember = "LedName"
        Me.LedNameComboBox.FormattingEnabled = True
        Me.LedNameComboBox.Location = New System.Drawing.Point(160, 62)
        Me.LedNameComboBox.Name = "LedNameComboBox"
        Me.LedNameComboBox.Size = New System.Drawing.Size(273, 21)
        Me.LedNameComboBox.TabIndex = 424
        '
        'CustomerWistBtn
        '
        Me.CustomerWistBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CustomerWistBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CustomerWistBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CustomerWistBtn.FlatAppearance.BorderSize = 0
        Me.CustomerWistBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CustomerWistBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CustomerWistBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomerWistBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CustomerWistBtn.ForeColor = System.Drawing.Color.White
        Me.CustomerWistBtn.Location = New System.Drawing.Point(49, 158)
        Me.CustomerWistBtn.Name = "CustomerWistBtn"
        Me.CustomerWistBtn.Size = New System.Drawing.Size(384, 27)
        Me.CustomerWistBtn.TabIndex = 423
        Me.CustomerWistBtn.Text = "Show Report"
        Me.CustomerWistBtn.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Teal
        Me.TabPage4.Controls.Add(Me.Button15)
        Me.TabPage4.Controls.Add(Me.Button13)
        Me.TabPage4.Controls.Add(Me.PartyChk)
        Me.TabPage4.Controls.Add(Me.Button7)
        Me.TabPage4.Controls.Add(Me.AreaCheck)
        Me.TabPage4.Controls.Add(Me.Button6)
        Me.TabPage4.Controls.Add(Me.StatusCheck)
        Me.TabPage4.Controls.Add(Me.Button5)
        Me.TabPage4.Controls.Add(Me.CustomRptBtn)
        Me.TabPage4.Controls.Add(Me.PartyCmb)
        Me.TabPage4.Controls.Add(Me.AreaCmb)
        Me.TabPage4.Controls.Add(Me.DeliverdOrNonDeliverdCMB)
        Me.TabPage4.Controls.Add(Me.DateTimePicker2)
        Me.TabPage4.Controls.Add(Me.DateTimePicker1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(476, 272)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Custome"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(247, 50)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 21)
        Me.Button15.TabIndex = 437
        Me.Button15.Text = "End Date"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(48, 51)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 21)
        Me.Button13.TabIndex = 435
        Me.Button13.Text = "Start Date"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'PartyChk
        '
        Me.PartyChk.AutoSize = True
        Me.PartyChk.BackColor = System.Drawing.SystemColors.Control
        Me.PartyChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartyChk.Location = New System.Drawing.Point(140, 141)
        Me.PartyChk.Name = "PartyChk"
        Me.PartyChk.Size = New System.Drawing.Size(12, 11)
        Me.PartyChk.TabIndex = 433
        Me.PartyChk.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(48, 135)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(111, 21)
        Me.Button7.TabIndex = 432
        Me.Button7.Text = "Party"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'AreaCheck
        '
        Me.AreaCheck.AutoSize = True
        Me.AreaCheck.BackColor = System.Drawing.SystemColors.Control
        Me.AreaCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AreaCheck.Location = New System.Drawing.Point(140, 112)
        Me.AreaCheck.Name = "AreaCheck"
        Me.AreaCheck.Size = New System.Drawing.Size(12, 11)
        Me.AreaCheck.TabIndex = 431
        Me.AreaCheck.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(48, 108)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(111, 21)
        Me.Button6.TabIndex = 430
        Me.Button6.Text = "Area"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'StatusCheck
        '
        Me.StatusCheck.AutoSize = True
        Me.StatusCheck.BackColor = System.Drawing.SystemColors.Control
        Me.StatusCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatusCheck.Location = New System.Drawing.Point(140, 86)
        Me.StatusCheck.Name = "StatusCheck"
        Me.StatusCheck.Size = New System.Drawing.Size(12, 11)
        Me.StatusCheck.TabIndex = 429
        Me.StatusCheck.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(48, 81)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(111, 21)
        Me.Button5.TabIndex = 428
        Me.Button5.Text = "Status"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'CustomRptBtn
        '
        Me.CustomRptBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CustomRptBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CustomRptBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CustomRptBtn.FlatAppearance.BorderSize = 0
        Me.CustomRptBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CustomRptBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CustomRptBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomRptBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CustomRptBtn.ForeColor = System.Drawing.Color.White
        Me.CustomRptBtn.Location = New System.Drawing.Point(48, 166)
        Me.CustomRptBtn.Name = "CustomRptBtn"
        Me.CustomRptBtn.Size = New System.Drawing.Size(383, 27)
        Me.CustomRptBtn.TabIndex = 427
        Me.CustomRptBtn.Text = "Show Report"
        Me.CustomRptBtn.UseVisualStyleBackColor = False
        '
        'PartyCmb
        '
        Me.PartyCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.PartyCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PartyCmb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedName", True))
        Me.PartyCmb.DataSource = Me.LedgerHeadTblBindingSource1
        Me.PartyCmb.DisplayMember = "LedName"
        Me.PartyCmb.Enabled = False
        Me.PartyCmb.FormattingEnabled = True
        Me.PartyCmb.Location = New System.Drawing.Point(159, 135)
        Me.PartyCmb.Name = "PartyCmb"
        Me.PartyCmb.Size = New System.Drawing.Size(272, 21)
        Me.PartyCmb.TabIndex = 426
        '
        'AreaCmb
        '
        Me.AreaCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.AreaCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.AreaCmb.DataSource = Me.AreaPartyTBLBindingSource1
        Me.AreaCmb.DisplayMember = "PartyAreaName"
        Me.AreaCmb.Enabled = False
        Me.AreaCmb.FormattingEnabled = True
        Me.AreaCmb.Location = New System.Drawing.Point(159, 108)
        Me.AreaCmb.Name = "AreaCmb"
        Me.AreaCmb.Size = New System.Drawing.Size(272, 21)
        Me.AreaCmb.TabIndex = 3
        '
        'DeliverdOrNonDeliverdCMB
        '
        Me.DeliverdOrNonDeliverdCMB.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.DeliverdOrNonDeliverdCMB.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DeliverdOrNonDeliverdCMB.Enabled = False
        Me.DeliverdOrNonDeliverdCMB.FormattingEnabled = True
        Me.DeliverdOrNonDeliverdCMB.Items.AddRange(New Object() {"Imported", "Non Imported", "Partially Imported"})
        Me.DeliverdOrNonDeliverdCMB.Location = New System.Drawing.Point(159, 81)
        Me.DeliverdOrNonDeliverdCMB.Name = "DeliverdOrNonDeliverdCMB"
        Me.DeliverdOrNonDeliverdCMB.Size = New System.Drawing.Size(272, 21)
        Me.DeliverdOrNonDeliverdCMB.TabIndex = 2
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(322, 51)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(109, 20)
        Me.DateTimePicker2.TabIndex = 1
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(123, 51)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(109, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'ReportBtn
        '
        Me.ReportBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ReportBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ReportBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ReportBtn.FlatAppearance.BorderSize = 0
        Me.ReportBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ReportBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ReportBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReportBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ReportBtn.ForeColor = System.Drawing.Color.White
        Me.ReportBtn.Location = New System.Drawing.Point(9, 480)
        Me.ReportBtn.Name = "ReportBtn"
        Me.ReportBtn.Size = New System.Drawing.Size(92, 27)
        Me.ReportBtn.TabIndex = 421
        Me.ReportBtn.Text = "Reports >>"
        Me.ReportBtn.UseVisualStyleBackColor = False
        '
        'OrderTakingBtn
        '
        Me.OrderTakingBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OrderTakingBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OrderTakingBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.OrderTakingBtn.FlatAppearance.BorderSize = 0
        Me.OrderTakingBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.OrderTakingBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OrderTakingBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OrderTakingBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OrderTakingBtn.ForeColor = System.Drawing.Color.White
        Me.OrderTakingBtn.Location = New System.Drawing.Point(9, 447)
        Me.OrderTakingBtn.Name = "OrderTakingBtn"
        Me.OrderTakingBtn.Size = New System.Drawing.Size(92, 27)
        Me.OrderTakingBtn.TabIndex = 420
        Me.OrderTakingBtn.Text = "Order Taking"
        Me.OrderTakingBtn.UseVisualStyleBackColor = False
        '
        'FillByMSVoucherTypeMSBranchToolStrip
        '
        Me.FillByMSVoucherTypeMSBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSVoucherTypeToolStripLabel2, Me.MSVoucherTypeToolStripTextBox2, Me.MSBranchToolStripLabel2, Me.MSBranchToolStripTextBox2, Me.FillByMSVoucherTypeMSBranchToolStripButton})
        Me.FillByMSVoucherTypeMSBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSVoucherTypeMSBranchToolStrip.Name = "FillByMSVoucherTypeMSBranchToolStrip"
        Me.FillByMSVoucherTypeMSBranchToolStrip.Size = New System.Drawing.Size(1215, 25)
        Me.FillByMSVoucherTypeMSBranchToolStrip.TabIndex = 422
        Me.FillByMSVoucherTypeMSBranchToolStrip.Text = "FillByMSVoucherTypeMSBranchToolStrip"
        Me.FillByMSVoucherTypeMSBranchToolStrip.Visible = False
        '
        'MSVoucherTypeToolStripLabel2
        '
        Me.MSVoucherTypeToolStripLabel2.Name = "MSVoucherTypeToolStripLabel2"
        Me.MSVoucherTypeToolStripLabel2.Size = New System.Drawing.Size(94, 22)
        Me.MSVoucherTypeToolStripLabel2.Text = "MSVoucherType:"
        '
        'MSVoucherTypeToolStripTextBox2
        '
        Me.MSVoucherTypeToolStripTextBox2.Name = "MSVoucherTypeToolStripTextBox2"
        Me.MSVoucherTypeToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'MSBranchToolStripLabel2
        '
        Me.MSBranchToolStripLabel2.Name = "MSBranchToolStripLabel2"
        Me.MSBranchToolStripLabel2.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel2.Text = "MSBranch:"
        '
        'MSBranchToolStripTextBox2
        '
        Me.MSBranchToolStripTextBox2.Name = "MSBranchToolStripTextBox2"
        Me.MSBranchToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMSVoucherTypeMSBranchToolStripButton
        '
        Me.FillByMSVoucherTypeMSBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSVoucherTypeMSBranchToolStripButton.Name = "FillByMSVoucherTypeMSBranchToolStripButton"
        Me.FillByMSVoucherTypeMSBranchToolStripButton.Size = New System.Drawing.Size(177, 22)
        Me.FillByMSVoucherTypeMSBranchToolStripButton.Text = "FillByMSVoucherTypeMSBranch"
        '
        'TransactionSingleTBLTableAdapter
        '
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTBLTableAdapter = Nothing
        Me.TableAdapterManager.CusTAndCTableAdapter = Nothing
        Me.TableAdapterManager.DataEntryUpdTableAdapter = Nothing
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTableAdapter = Nothing
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Me.TransactionSingleTBLTableAdapter
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Me.TransactionsTBLTableAdapter
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        '
        'VoucherSettingTBLTableAdapter
        '
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
        '
        'AreaPartyTBLTableAdapter
        '
        Me.AreaPartyTBLTableAdapter.ClearBeforeFill = True
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'FillByLedLedgerTypeToolStrip
        '
        Me.FillByLedLedgerTypeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerTypeToolStripLabel, Me.LedLedgerTypeToolStripTextBox, Me.FillByLedLedgerTypeToolStripButton})
        Me.FillByLedLedgerTypeToolStrip.Location = New System.Drawing.Point(0, 50)
        Me.FillByLedLedgerTypeToolStrip.Name = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Size = New System.Drawing.Size(1285, 25)
        Me.FillByLedLedgerTypeToolStrip.TabIndex = 423
        Me.FillByLedLedgerTypeToolStrip.Text = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Visible = False
        '
        'LedLedgerTypeToolStripLabel
        '
        Me.LedLedgerTypeToolStripLabel.Name = "LedLedgerTypeToolStripLabel"
        Me.LedLedgerTypeToolStripLabel.Size = New System.Drawing.Size(89, 22)
        Me.LedLedgerTypeToolStripLabel.Text = "LedLedgerType:"
        '
        'LedLedgerTypeToolStripTextBox
        '
        Me.LedLedgerTypeToolStripTextBox.Name = "LedLedgerTypeToolStripTextBox"
        Me.LedLedgerTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedLedgerTypeToolStripButton
        '
        Me.FillByLedLedgerTypeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerTypeToolStripButton.Name = "FillByLedLedgerTypeToolStripButton"
        Me.FillByLedLedgerTypeToolStripButton.Size = New System.Drawing.Size(118, 22)
        Me.FillByLedLedgerTypeToolStripButton.Text = "FillByLedLedgerType"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(698, 609)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(85, 17)
        Me.CheckBox1.TabIndex = 424
        Me.CheckBox1.Text = "Import Again"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ImportAgainBtn
        '
        Me.ImportAgainBtn.BackColor = System.Drawing.Color.Crimson
        Me.ImportAgainBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ImportAgainBtn.Enabled = False
        Me.ImportAgainBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ImportAgainBtn.FlatAppearance.BorderSize = 0
        Me.ImportAgainBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ImportAgainBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ImportAgainBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportAgainBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ImportAgainBtn.ForeColor = System.Drawing.Color.White
        Me.ImportAgainBtn.Location = New System.Drawing.Point(978, 592)
        Me.ImportAgainBtn.Name = "ImportAgainBtn"
        Me.ImportAgainBtn.Size = New System.Drawing.Size(224, 34)
        Me.ImportAgainBtn.TabIndex = 425
        Me.ImportAgainBtn.Text = "Import Again  >>"
        Me.ImportAgainBtn.UseVisualStyleBackColor = False
        Me.ImportAgainBtn.Visible = False
        '
        'OrderProcessingFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1215, 573)
        Me.Controls.Add(PartyAreaDelDriverLabel)
        Me.Controls.Add(PartyAreaDelDriverLabel1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(MSStkLocationLabel)
        Me.Controls.Add(Me.MSStkLocationTextBox)
        Me.Controls.Add(SuffixLabel)
        Me.Controls.Add(Me.SuffixTextBox)
        Me.Controls.Add(PrefixLabel)
        Me.Controls.Add(Me.PrefixTextBox)
        Me.Controls.Add(Me.ChkCount)
        Me.Controls.Add(Me.QtyDisplay)
        Me.Controls.Add(Me.TransactionsTBLDataGridView1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TransactionSingleTBLDataGridView)
        Me.Controls.Add(Me.ImportAgainBtn)
        Me.Controls.Add(Me.ProcessBtn)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.SelectAllBtn)
        Me.Controls.Add(Me.FillByMSVoucherTypeMSParytMSBranchToolStrip)
        Me.Controls.Add(Me.FillByMVoucherNameMPartyMBranchToolStrip)
        Me.Controls.Add(Me.FillByMSVoucherTypeMSBranchToolStrip)
        Me.Controls.Add(Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip)
        Me.Controls.Add(Me.FillByLedLedgerTypeToolStrip)
        Me.Controls.Add(Me.TransactionSingleTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "OrderProcessingFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ImportingFrm"
        CType(Me.TransactionsTBLDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransactionSingleTBLBindingNavigator.ResumeLayout(False)
        Me.TransactionSingleTBLBindingNavigator.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.ResumeLayout(False)
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.PerformLayout()
        Me.FillByMSVoucherTypeMSParytMSBranchToolStrip.ResumeLayout(False)
        Me.FillByMSVoucherTypeMSParytMSBranchToolStrip.PerformLayout()
        Me.FillByMVoucherNameMPartyMBranchToolStrip.ResumeLayout(False)
        Me.FillByMVoucherNameMPartyMBranchToolStrip.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.OrderPnl.ResumeLayout(False)
        Me.OrderPnl.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreaPartyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.AreaPartyTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.FillByMSVoucherTypeMSBranchToolStrip.ResumeLayout(False)
        Me.FillByMSVoucherTypeMSBranchToolStrip.PerformLayout()
        Me.FillByLedLedgerTypeToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerTypeToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
