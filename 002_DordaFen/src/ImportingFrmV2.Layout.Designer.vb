Namespace Global.DordaFen
Partial Class ImportingFrmV2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportingFrmV2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.searchbtn = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TransactionSingleTBLDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.MSNarration = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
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
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.FillByMBranchMVoucherNameMInvNoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MVoucherNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MVoucherNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MInvNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MInvNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMBranchMVoucherNameMInvNoToolStripButton = New System.Windows.Forms.ToolStripButton()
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
        Me.MKOTPass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRebatePer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRebateAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRebateSupplier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MLastCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MLastCostTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MAverageCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MAverageCostTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MlandingCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MlandingCostTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImageURL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImage = New System.Windows.Forms.DataGridViewImageColumn()
        Me.MUniqueLineIDVoucher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MUniqueLineIDTarget = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MUniqueLineIDTargetVcType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcessBtn = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransactionSingleTBLBindingNavigator.SuspendLayout()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.SuspendLayout()
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.SuspendLayout()
        CType(Me.TransactionsTBLDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Delivery Note", "Quotation", "Sales Order", "Receipt Note", "Purchase Order", "Sales", "Job Card", "Proforma Invoice"})
        Me.ComboBox1.Location = New System.Drawing.Point(19, 47)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(264, 28)
        Me.ComboBox1.TabIndex = 427
        '
        'searchbtn
        '
        Me.searchbtn.BackColor = System.Drawing.Color.Teal
        Me.searchbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.searchbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.searchbtn.FlatAppearance.BorderSize = 0
        Me.searchbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.searchbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.searchbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.searchbtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.searchbtn.ForeColor = System.Drawing.Color.White
        Me.searchbtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.searchbtn.Location = New System.Drawing.Point(286, 45)
        Me.searchbtn.Name = "searchbtn"
        Me.searchbtn.Size = New System.Drawing.Size(104, 32)
        Me.searchbtn.TabIndex = 428
        Me.searchbtn.Text = "Search"
        Me.searchbtn.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(16, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(270, 32)
        Me.Label2.TabIndex = 429
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TransactionSingleTBLDataGridView)
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.searchbtn)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(404, 530)
        Me.Panel1.TabIndex = 430
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.TransactionSingleTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionSingleTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.TransactionSingleTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TransactionSingleTBLDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn118, Me.MSVoucherName, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn123, Me.MSProcessStatus, Me.MSStkLocation, Me.DataGridViewTextBoxColumn1, Me.MSTotalQty, Me.MSNetTotal, Me.MSConvCurrencyNM, Me.MSConvCurrencyRate, Me.MSRef1, Me.MSRef2, Me.MSRef3, Me.MSRef4, Me.MSRef5, Me.MSRef6, Me.MSRef7, Me.MSRef8, Me.MSRef9, Me.MSRef10, Me.MSRoudSymbol, Me.MSRoud, Me.MSNarration})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionSingleTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle10
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(19, 92)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        Me.TransactionSingleTBLDataGridView.ReadOnly = True
        Me.TransactionSingleTBLDataGridView.RowHeadersVisible = False
        Me.TransactionSingleTBLDataGridView.RowHeadersWidth = 51
        Me.TransactionSingleTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(371, 413)
        Me.TransactionSingleTBLDataGridView.TabIndex = 433
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn118.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn118.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.ReadOnly = True
        Me.DataGridViewTextBoxColumn118.Width = 90
        '
        'MSVoucherName
        '
        Me.MSVoucherName.DataPropertyName = "MSVoucherName"
        Me.MSVoucherName.HeaderText = "Voucher"
        Me.MSVoucherName.MinimumWidth = 6
        Me.MSVoucherName.Name = "MSVoucherName"
        Me.MSVoucherName.ReadOnly = True
        Me.MSVoucherName.Width = 80
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn114.HeaderText = "No"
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
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "MSBranch"
        Me.DataGridViewTextBoxColumn123.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn123.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        Me.DataGridViewTextBoxColumn123.ReadOnly = True
        Me.DataGridViewTextBoxColumn123.Visible = False
        Me.DataGridViewTextBoxColumn123.Width = 130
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
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'MSTotalQty
        '
        Me.MSTotalQty.DataPropertyName = "MSTotalQty"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.MSTotalQty.DefaultCellStyle = DataGridViewCellStyle11
        Me.MSTotalQty.HeaderText = "Total Qty"
        Me.MSTotalQty.Name = "MSTotalQty"
        Me.MSTotalQty.ReadOnly = True
        Me.MSTotalQty.Visible = False
        '
        'MSNetTotal
        '
        Me.MSNetTotal.DataPropertyName = "MSNetTotal"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N3"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.MSNetTotal.DefaultCellStyle = DataGridViewCellStyle12
        Me.MSNetTotal.HeaderText = "Total"
        Me.MSNetTotal.Name = "MSNetTotal"
        Me.MSNetTotal.ReadOnly = True
        Me.MSNetTotal.Visible = False
        Me.MSNetTotal.Width = 150
        '
        'MSConvCurrencyNM
        '
        Me.MSConvCurrencyNM.DataPropertyName = "MSConvCurrencyNM"
        Me.MSConvCurrencyNM.HeaderText = "MSConvCurrencyNM"
        Me.MSConvCurrencyNM.Name = "MSConvCurrencyNM"
        Me.MSConvCurrencyNM.ReadOnly = True
        Me.MSConvCurrencyNM.Visible = False
        '
        'MSConvCurrencyRate
        '
        Me.MSConvCurrencyRate.DataPropertyName = "MSConvCurrencyRate"
        Me.MSConvCurrencyRate.HeaderText = "MSConvCurrencyRate"
        Me.MSConvCurrencyRate.Name = "MSConvCurrencyRate"
        Me.MSConvCurrencyRate.ReadOnly = True
        Me.MSConvCurrencyRate.Visible = False
        '
        'MSRef1
        '
        Me.MSRef1.DataPropertyName = "MSRef1"
        Me.MSRef1.HeaderText = "MSRef1"
        Me.MSRef1.Name = "MSRef1"
        Me.MSRef1.ReadOnly = True
        Me.MSRef1.Visible = False
        '
        'MSRef2
        '
        Me.MSRef2.DataPropertyName = "MSRef2"
        Me.MSRef2.HeaderText = "MSRef2"
        Me.MSRef2.Name = "MSRef2"
        Me.MSRef2.ReadOnly = True
        Me.MSRef2.Visible = False
        '
        'MSRef3
        '
        Me.MSRef3.DataPropertyName = "MSRef3"
        Me.MSRef3.HeaderText = "MSRef3"
        Me.MSRef3.Name = "MSRef3"
        Me.MSRef3.ReadOnly = True
        Me.MSRef3.Visible = False
        '
        'MSRef4
        '
        Me.MSRef4.DataPropertyName = "MSRef4"
        Me.MSRef4.HeaderText = "MSRef4"
        Me.MSRef4.Name = "MSRef4"
        Me.MSRef4.ReadOnly = True
        Me.MSRef4.Visible = False
        '
        'MSRef5
        '
        Me.MSRef5.DataPropertyName = "MSRef5"
        Me.MSRef5.HeaderText = "MSRef5"
        Me.MSRef5.Name = "MSRef5"
        Me.MSRef5.ReadOnly = True
        Me.MSRef5.Visible = False
        '
        'MSRef6
        '
        Me.MSRef6.DataPropertyName = "MSRef6"
        Me.MSRef6.HeaderText = "MSRef6"
        Me.MSRef6.Name = "MSRef6"
        Me.MSRef6.ReadOnly = True
        Me.MSRef6.Visible = False
        '
        'MSRef7
        '
        Me.MSRef7.DataPropertyName = "MSRef7"
        Me.MSRef7.HeaderText = "MSRef7"
        Me.MSRef7.Name = "MSRef7"
        Me.MSRef7.ReadOnly = True
        Me.MSRef7.Visible = False
        '
        'MSRef8
        '
        Me.MSRef8.DataPropertyName = "MSRef8"
        Me.MSRef8.HeaderText = "MSRef8"
        Me.MSRef8.Name = "MSRef8"
        Me.MSRef8.ReadOnly = True
        Me.MSRef8.Visible = False
        '
        'MSRef9
        '
        Me.MSRef9.DataPropertyName = "MSRef9"
        Me.MSRef9.HeaderText = "MSRef9"
        Me.MSRef9.Name = "MSRef9"
        Me.MSRef9.ReadOnly = True
        Me.MSRef9.Visible = False
        '
        'MSRef10
        '
        Me.MSRef10.DataPropertyName = "MSRef10"
        Me.MSRef10.HeaderText = "MSRef10"
        Me.MSRef10.Name = "MSRef10"
        Me.MSRef10.ReadOnly = True
        Me.MSRef10.Visible = False
        '
        'MSRoudSymbol
        '
        Me.MSRoudSymbol.DataPropertyName = "MSRoudSymbol"
        Me.MSRoudSymbol.HeaderText = "MSRoudSymbol"
        Me.MSRoudSymbol.Name = "MSRoudSymbol"
        Me.MSRoudSymbol.ReadOnly = True
        Me.MSRoudSymbol.Visible = False
        '
        'MSRoud
        '
        Me.MSRoud.DataPropertyName = "MSRoud"
        Me.MSRoud.HeaderText = "MSRoud"
        Me.MSRoud.Name = "MSRoud"
        Me.MSRoud.ReadOnly = True
        Me.MSRoud.Visible = False
        '
        'MSNarration
        '
        Me.MSNarration.DataPropertyName = "MSNarration"
        Me.MSNarration.HeaderText = "MSNarration"
        Me.MSNarration.Name = "MSNarration"
        Me.MSNarration.ReadOnly = True
        Me.MSNarration.Visible = False
        '
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RadioButton3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton3.Location = New System.Drawing.Point(228, 24)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(36, 17)
        Me.RadioButton3.TabIndex = 432
        Me.RadioButton3.Text = "All"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(127, 24)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton2.TabIndex = 431
        Me.RadioButton2.Text = "Imported"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(19, 25)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(89, 17)
        Me.RadioButton1.TabIndex = 430
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Non Imported"
        Me.RadioButton1.UseVisualStyleBackColor = False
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
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AlternativeItemsTableAdapter = Nothing
        Me.TableAdapterManager.AMCTBLTableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetVerticalTBLTableAdapter = Nothing
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchAutoGenTableAdapter = Nothing
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.ChartOfAccountsTableAdapter = Nothing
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
        Me.TableAdapterManager.DaySummaryCategoryTableAdapter = Nothing
        Me.TableAdapterManager.DaySummaryItemTableAdapter = Nothing
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.FinancialYearTBLTableAdapter = Nothing
        Me.TableAdapterManager.FTP_TblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryListTblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryStatusTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemAddonsTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.KOTStatusTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.MOPBankSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPCreditSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPEmployeeSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPSummaryTableAdapter = Nothing
        Me.TableAdapterManager.MOPUserSummaryTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.OrderMgmtTableAdapter = Nothing
        Me.TableAdapterManager.OrderTBLTableAdapter = Nothing
        Me.TableAdapterManager.PandLAccountTableAdapter = Nothing
        Me.TableAdapterManager.PandLVerticalTBLTableAdapter = Nothing
        Me.TableAdapterManager.PartyDataTableAdapter = Nothing
        Me.TableAdapterManager.PaymentFileTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalInventoryRegisterTableAdapter = Nothing
        Me.TableAdapterManager.PRAttendanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.PREmployeeTBLTableAdapter = Nothing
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
        Me.TableAdapterManager.ShiftsTableAdapter = Nothing
        Me.TableAdapterManager.ShiftTenderTblTableAdapter = Nothing
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSTemplateTBLTableAdapter = Nothing
        Me.TableAdapterManager.StateListTBLTableAdapter = Nothing
        Me.TableAdapterManager.StkRptWidthRpTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.StockOrderRequestTableAdapter = Nothing
        Me.TableAdapterManager.SummarisedTraItmRptTableAdapter = Nothing
        Me.TableAdapterManager.SummariseSingleRptTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
        Me.TableAdapterManager.TradingAccountTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Me.TransactionSingleTBLTableAdapter
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Me.TransactionsTBLTableAdapter
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        Me.TableAdapterManager.WIPCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        '
        'TransactionSingleTBLBindingNavigator
        '
        Me.TransactionSingleTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TransactionSingleTBLBindingNavigator.BindingSource = Me.TransactionSingleTBLBindingSource
        Me.TransactionSingleTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TransactionSingleTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TransactionSingleTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TransactionSingleTBLBindingNavigatorSaveItem})
        Me.TransactionSingleTBLBindingNavigator.Location = New System.Drawing.Point(404, 0)
        Me.TransactionSingleTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TransactionSingleTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TransactionSingleTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TransactionSingleTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TransactionSingleTBLBindingNavigator.Name = "TransactionSingleTBLBindingNavigator"
        Me.TransactionSingleTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TransactionSingleTBLBindingNavigator.Size = New System.Drawing.Size(573, 25)
        Me.TransactionSingleTBLBindingNavigator.TabIndex = 431
        Me.TransactionSingleTBLBindingNavigator.Text = "BindingNavigator1"
        Me.TransactionSingleTBLBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TransactionSingleTBLBindingNavigatorSaveItem
        '
        Me.TransactionSingleTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("TransactionSingleTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Name = "TransactionSingleTBLBindingNavigatorSaveItem"
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip
        '
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSVoucherTypeToolStripLabel, Me.MSVoucherTypeToolStripTextBox, Me.MSParytToolStripLabel, Me.MSParytToolStripTextBox, Me.MSBranchToolStripLabel, Me.MSBranchToolStripTextBox, Me.MSProcessStatusToolStripLabel, Me.MSProcessStatusToolStripTextBox, Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton})
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Location = New System.Drawing.Point(404, 0)
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Name = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip"
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Size = New System.Drawing.Size(573, 25)
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.TabIndex = 433
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Text = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip"
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.Visible = False
        '
        'MSVoucherTypeToolStripLabel
        '
        Me.MSVoucherTypeToolStripLabel.Name = "MSVoucherTypeToolStripLabel"
        Me.MSVoucherTypeToolStripLabel.Size = New System.Drawing.Size(95, 22)
        Me.MSVoucherTypeToolStripLabel.Text = "MSVoucherType:"
        '
        'MSVoucherTypeToolStripTextBox
        '
        Me.MSVoucherTypeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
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
        Me.MSParytToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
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
        Me.MSBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox.Name = "MSBranchToolStripTextBox"
        Me.MSBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSProcessStatusToolStripLabel
        '
        Me.MSProcessStatusToolStripLabel.Name = "MSProcessStatusToolStripLabel"
        Me.MSProcessStatusToolStripLabel.Size = New System.Drawing.Size(99, 15)
        Me.MSProcessStatusToolStripLabel.Text = "MSProcessStatus:"
        '
        'MSProcessStatusToolStripTextBox
        '
        Me.MSProcessStatusToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSProcessStatusToolStripTextBox.Name = "MSProcessStatusToolStripTextBox"
        Me.MSProcessStatusToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        'FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton
        '
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Name = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton"
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Size = New System.Drawing.Size(311, 19)
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton.Text = "FillByMSVoucherTypeMSParytMSBranchMSProcessStatus"
        '
        'FillByMBranchMVoucherNameMInvNoToolStrip
        '
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MBranchToolStripLabel, Me.MBranchToolStripTextBox, Me.MVoucherNameToolStripLabel, Me.MVoucherNameToolStripTextBox, Me.MInvNoToolStripLabel, Me.MInvNoToolStripTextBox, Me.FillByMBranchMVoucherNameMInvNoToolStripButton})
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.Location = New System.Drawing.Point(404, 0)
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.Name = "FillByMBranchMVoucherNameMInvNoToolStrip"
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.Size = New System.Drawing.Size(573, 25)
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.TabIndex = 434
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.Text = "FillByMBranchMVoucherNameMInvNoToolStrip"
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.Visible = False
        '
        'MBranchToolStripLabel
        '
        Me.MBranchToolStripLabel.Name = "MBranchToolStripLabel"
        Me.MBranchToolStripLabel.Size = New System.Drawing.Size(58, 22)
        Me.MBranchToolStripLabel.Text = "MBranch:"
        '
        'MBranchToolStripTextBox
        '
        Me.MBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MBranchToolStripTextBox.Name = "MBranchToolStripTextBox"
        Me.MBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MVoucherNameToolStripLabel
        '
        Me.MVoucherNameToolStripLabel.Name = "MVoucherNameToolStripLabel"
        Me.MVoucherNameToolStripLabel.Size = New System.Drawing.Size(96, 22)
        Me.MVoucherNameToolStripLabel.Text = "MVoucherName:"
        '
        'MVoucherNameToolStripTextBox
        '
        Me.MVoucherNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MVoucherNameToolStripTextBox.Name = "MVoucherNameToolStripTextBox"
        Me.MVoucherNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MInvNoToolStripLabel
        '
        Me.MInvNoToolStripLabel.Name = "MInvNoToolStripLabel"
        Me.MInvNoToolStripLabel.Size = New System.Drawing.Size(53, 22)
        Me.MInvNoToolStripLabel.Text = "MInvNo:"
        '
        'MInvNoToolStripTextBox
        '
        Me.MInvNoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MInvNoToolStripTextBox.Name = "MInvNoToolStripTextBox"
        Me.MInvNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMBranchMVoucherNameMInvNoToolStripButton
        '
        Me.FillByMBranchMVoucherNameMInvNoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMBranchMVoucherNameMInvNoToolStripButton.Name = "FillByMBranchMVoucherNameMInvNoToolStripButton"
        Me.FillByMBranchMVoucherNameMInvNoToolStripButton.Size = New System.Drawing.Size(216, 19)
        Me.FillByMBranchMVoucherNameMInvNoToolStripButton.Text = "FillByMBranchMVoucherNameMInvNo"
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TransactionsTBLDataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TransactionsTBLDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168, Me.DataGridViewTextBoxColumn169, Me.DataGridViewTextBoxColumn170, Me.DataGridViewTextBoxColumn171, Me.DataGridViewTextBoxColumn172, Me.DataGridViewTextBoxColumn173, Me.DataGridViewTextBoxColumn174, Me.DataGridViewTextBoxColumn176, Me.DataGridViewTextBoxColumn177, Me.DataGridViewTextBoxColumn178, Me.MBatchPackingDt, Me.MItemDescription, Me.MImportingReference, Me.MPartyItemReference, Me.MWarranty, Me.MCountryOfOrigin, Me.MCustomize1, Me.MCustomize2, Me.MCustomize3, Me.MImportVoucher, Me.MImportVoucherNo, Me.MImportVoucherReference, Me.MImportVoucherDate, Me.MStkLocation, Me.MProjectRef, Me.MArea, Me.MTotalCost, Me.MTAXCatShortNo, Me.MRateExtraAddDivided, Me.MTotalLandingCost, Me.MLandingCostPerUnit, Me.MPartyState, Me.MPartyStateCode, Me.MGSTTransactonType, Me.MGSTBusinessType, Me.MConvCurrencyNM, Me.MConvCurrencyRate, Me.MConvItemRate, Me.MConvPriceTotal, Me.MConvDiscTotal, Me.MConvNetPrice, Me.MConvTaxTotal, Me.MConvNetTotal, Me.MUpdRetaiPricePer, Me.MUpdRetaiPriceAmt, Me.MUpdWholesalePricePer, Me.MUpdWholesalePriceAmt, Me.MUpdMRPPer, Me.MUpdMRPAmt, Me.MSection, Me.MServiceReminder, Me.MServiceRemindDays, Me.MServiceDueDate, Me.MDueTittle, Me.MNonTaxableValue, Me.MOrderType, Me.MSOrderRef, Me.MProfitPer, Me.MFreeQty, Me.MFreeAmt, Me.MFreePandL, Me.MCountedQty, Me.MNetCosting, Me.MCoxtPlusTax, Me.MOrderID, Me.MPrint, Me.MKOTPass, Me.MRebatePer, Me.MRebateAmt, Me.MRebateSupplier, Me.MLastCost, Me.MLastCostTotal, Me.MAverageCost, Me.MAverageCostTotal, Me.MlandingCost, Me.MlandingCostTotal, Me.MImageURL, Me.MImage, Me.MUniqueLineIDVoucher, Me.MUniqueLineIDTarget, Me.MUniqueLineIDTargetVcType})
        Me.TransactionsTBLDataGridView1.DataSource = Me.TransactionsTBLBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.TransactionsTBLDataGridView1.Location = New System.Drawing.Point(410, 70)
        Me.TransactionsTBLDataGridView1.Name = "TransactionsTBLDataGridView1"
        Me.TransactionsTBLDataGridView1.RowHeadersVisible = False
        Me.TransactionsTBLDataGridView1.RowHeadersWidth = 51
        Me.TransactionsTBLDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionsTBLDataGridView1.Size = New System.Drawing.Size(648, 402)
        Me.TransactionsTBLDataGridView1.TabIndex = 435
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "MID"
        Me.DataGridViewTextBoxColumn111.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn111.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.ReadOnly = True
        Me.DataGridViewTextBoxColumn111.Visible = False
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
        Me.DataGridViewTextBoxColumn130.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn130.HeaderText = "ItemName"
        Me.DataGridViewTextBoxColumn130.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        Me.DataGridViewTextBoxColumn130.ReadOnly = True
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
        Me.DataGridViewTextBoxColumn135.Visible = False
        Me.DataGridViewTextBoxColumn135.Width = 80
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
        Me.DataGridViewTextBoxColumn143.Width = 60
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
        Me.DataGridViewTextBoxColumn146.Visible = False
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
        Me.DataGridViewTextBoxColumn164.Visible = False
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
        Me.DataGridViewTextBoxColumn178.Width = 75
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
        'MImportVoucher
        '
        Me.MImportVoucher.DataPropertyName = "MImportVoucher"
        Me.MImportVoucher.HeaderText = "MImportVoucher"
        Me.MImportVoucher.Name = "MImportVoucher"
        Me.MImportVoucher.Visible = False
        '
        'MImportVoucherNo
        '
        Me.MImportVoucherNo.DataPropertyName = "MImportVoucherNo"
        Me.MImportVoucherNo.HeaderText = "MImportVoucherNo"
        Me.MImportVoucherNo.Name = "MImportVoucherNo"
        Me.MImportVoucherNo.Visible = False
        '
        'MImportVoucherReference
        '
        Me.MImportVoucherReference.DataPropertyName = "MImportVoucherReference"
        Me.MImportVoucherReference.HeaderText = "MImportVoucherReference"
        Me.MImportVoucherReference.Name = "MImportVoucherReference"
        Me.MImportVoucherReference.Visible = False
        '
        'MImportVoucherDate
        '
        Me.MImportVoucherDate.DataPropertyName = "MImportVoucherDate"
        Me.MImportVoucherDate.HeaderText = "MImportVoucherDate"
        Me.MImportVoucherDate.Name = "MImportVoucherDate"
        Me.MImportVoucherDate.Visible = False
        '
        'MStkLocation
        '
        Me.MStkLocation.DataPropertyName = "MStkLocation"
        Me.MStkLocation.HeaderText = "MStkLocation"
        Me.MStkLocation.Name = "MStkLocation"
        Me.MStkLocation.Visible = False
        '
        'MProjectRef
        '
        Me.MProjectRef.DataPropertyName = "MProjectRef"
        Me.MProjectRef.HeaderText = "MProjectRef"
        Me.MProjectRef.Name = "MProjectRef"
        Me.MProjectRef.Visible = False
        '
        'MArea
        '
        Me.MArea.DataPropertyName = "MArea"
        Me.MArea.HeaderText = "MArea"
        Me.MArea.Name = "MArea"
        Me.MArea.Visible = False
        '
        'MTotalCost
        '
        Me.MTotalCost.DataPropertyName = "MTotalCost"
        Me.MTotalCost.HeaderText = "MTotalCost"
        Me.MTotalCost.Name = "MTotalCost"
        Me.MTotalCost.Visible = False
        '
        'MTAXCatShortNo
        '
        Me.MTAXCatShortNo.DataPropertyName = "MTAXCatShortNo"
        Me.MTAXCatShortNo.HeaderText = "MTAXCatShortNo"
        Me.MTAXCatShortNo.Name = "MTAXCatShortNo"
        Me.MTAXCatShortNo.Visible = False
        '
        'MRateExtraAddDivided
        '
        Me.MRateExtraAddDivided.DataPropertyName = "MRateExtraAddDivided"
        Me.MRateExtraAddDivided.HeaderText = "MRateExtraAddDivided"
        Me.MRateExtraAddDivided.Name = "MRateExtraAddDivided"
        Me.MRateExtraAddDivided.Visible = False
        '
        'MTotalLandingCost
        '
        Me.MTotalLandingCost.DataPropertyName = "MTotalLandingCost"
        Me.MTotalLandingCost.HeaderText = "MTotalLandingCost"
        Me.MTotalLandingCost.Name = "MTotalLandingCost"
        Me.MTotalLandingCost.Visible = False
        '
        'MLandingCostPerUnit
        '
        Me.MLandingCostPerUnit.DataPropertyName = "MLandingCostPerUnit"
        Me.MLandingCostPerUnit.HeaderText = "MLandingCostPerUnit"
        Me.MLandingCostPerUnit.Name = "MLandingCostPerUnit"
        Me.MLandingCostPerUnit.Visible = False
        '
        'MPartyState
        '
        Me.MPartyState.DataPropertyName = "MPartyState"
        Me.MPartyState.HeaderText = "MPartyState"
        Me.MPartyState.Name = "MPartyState"
        Me.MPartyState.Visible = False
        '
        'MPartyStateCode
        '
        Me.MPartyStateCode.DataPropertyName = "MPartyStateCode"
        Me.MPartyStateCode.HeaderText = "MPartyStateCode"
        Me.MPartyStateCode.Name = "MPartyStateCode"
        Me.MPartyStateCode.Visible = False
        '
        'MGSTTransactonType
        '
        Me.MGSTTransactonType.DataPropertyName = "MGSTTransactonType"
        Me.MGSTTransactonType.HeaderText = "MGSTTransactonType"
        Me.MGSTTransactonType.Name = "MGSTTransactonType"
        Me.MGSTTransactonType.Visible = False
        '
        'MGSTBusinessType
        '
        Me.MGSTBusinessType.DataPropertyName = "MGSTBusinessType"
        Me.MGSTBusinessType.HeaderText = "MGSTBusinessType"
        Me.MGSTBusinessType.Name = "MGSTBusinessType"
        Me.MGSTBusinessType.Visible = False
        '
        'MConvCurrencyNM
        '
        Me.MConvCurrencyNM.DataPropertyName = "MConvCurrencyNM"
        Me.MConvCurrencyNM.HeaderText = "MConvCurrencyNM"
        Me.MConvCurrencyNM.Name = "MConvCurrencyNM"
        Me.MConvCurrencyNM.Visible = False
        '
        'MConvCurrencyRate
        '
        Me.MConvCurrencyRate.DataPropertyName = "MConvCurrencyRate"
        Me.MConvCurrencyRate.HeaderText = "MConvCurrencyRate"
        Me.MConvCurrencyRate.Name = "MConvCurrencyRate"
        Me.MConvCurrencyRate.Visible = False
        '
        'MConvItemRate
        '
        Me.MConvItemRate.DataPropertyName = "MConvItemRate"
        Me.MConvItemRate.HeaderText = "MConvItemRate"
        Me.MConvItemRate.Name = "MConvItemRate"
        Me.MConvItemRate.Visible = False
        '
        'MConvPriceTotal
        '
        Me.MConvPriceTotal.DataPropertyName = "MConvPriceTotal"
        Me.MConvPriceTotal.HeaderText = "MConvPriceTotal"
        Me.MConvPriceTotal.Name = "MConvPriceTotal"
        Me.MConvPriceTotal.Visible = False
        '
        'MConvDiscTotal
        '
        Me.MConvDiscTotal.DataPropertyName = "MConvDiscTotal"
        Me.MConvDiscTotal.HeaderText = "MConvDiscTotal"
        Me.MConvDiscTotal.Name = "MConvDiscTotal"
        Me.MConvDiscTotal.Visible = False
        '
        'MConvNetPrice
        '
        Me.MConvNetPrice.DataPropertyName = "MConvNetPrice"
        Me.MConvNetPrice.HeaderText = "MConvNetPrice"
        Me.MConvNetPrice.Name = "MConvNetPrice"
        Me.MConvNetPrice.Visible = False
        '
        'MConvTaxTotal
        '
        Me.MConvTaxTotal.DataPropertyName = "MConvTaxTotal"
        Me.MConvTaxTotal.HeaderText = "MConvTaxTotal"
        Me.MConvTaxTotal.Name = "MConvTaxTotal"
        Me.MConvTaxTotal.Visible = False
        '
        'MConvNetTotal
        '
        Me.MConvNetTotal.DataPropertyName = "MConvNetTotal"
        Me.MConvNetTotal.HeaderText = "MConvNetTotal"
        Me.MConvNetTotal.Name = "MConvNetTotal"
        Me.MConvNetTotal.Visible = False
        '
        'MUpdRetaiPricePer
        '
        Me.MUpdRetaiPricePer.DataPropertyName = "MUpdRetaiPricePer"
        Me.MUpdRetaiPricePer.HeaderText = "MUpdRetaiPricePer"
        Me.MUpdRetaiPricePer.Name = "MUpdRetaiPricePer"
        Me.MUpdRetaiPricePer.Visible = False
        '
        'MUpdRetaiPriceAmt
        '
        Me.MUpdRetaiPriceAmt.DataPropertyName = "MUpdRetaiPriceAmt"
        Me.MUpdRetaiPriceAmt.HeaderText = "MUpdRetaiPriceAmt"
        Me.MUpdRetaiPriceAmt.Name = "MUpdRetaiPriceAmt"
        Me.MUpdRetaiPriceAmt.Visible = False
        '
        'MUpdWholesalePricePer
        '
        Me.MUpdWholesalePricePer.DataPropertyName = "MUpdWholesalePricePer"
        Me.MUpdWholesalePricePer.HeaderText = "MUpdWholesalePricePer"
        Me.MUpdWholesalePricePer.Name = "MUpdWholesalePricePer"
        Me.MUpdWholesalePricePer.Visible = False
        '
        'MUpdWholesalePriceAmt
        '
        Me.MUpdWholesalePriceAmt.DataPropertyName = "MUpdWholesalePriceAmt"
        Me.MUpdWholesalePriceAmt.HeaderText = "MUpdWholesalePriceAmt"
        Me.MUpdWholesalePriceAmt.Name = "MUpdWholesalePriceAmt"
        Me.MUpdWholesalePriceAmt.Visible = False
        '
        'MUpdMRPPer
        '
        Me.MUpdMRPPer.DataPropertyName = "MUpdMRPPer"
        Me.MUpdMRPPer.HeaderText = "MUpdMRPPer"
        Me.MUpdMRPPer.Name = "MUpdMRPPer"
        Me.MUpdMRPPer.Visible = False
        '
        'MUpdMRPAmt
        '
        Me.MUpdMRPAmt.DataPropertyName = "MUpdMRPAmt"
        Me.MUpdMRPAmt.HeaderText = "MUpdMRPAmt"
        Me.MUpdMRPAmt.Name = "MUpdMRPAmt"
        Me.MUpdMRPAmt.Visible = False
        '
        'MSection
        '
        Me.MSection.DataPropertyName = "MSection"
        Me.MSection.HeaderText = "MSection"
        Me.MSection.Name = "MSection"
        Me.MSection.Visible = False
        '
        'MServiceReminder
        '
        Me.MServiceReminder.DataPropertyName = "MServiceReminder"
        Me.MServiceReminder.HeaderText = "MServiceReminder"
        Me.MServiceReminder.Name = "MServiceReminder"
        Me.MServiceReminder.Visible = False
        '
        'MServiceRemindDays
        '
        Me.MServiceRemindDays.DataPropertyName = "MServiceRemindDays"
        Me.MServiceRemindDays.HeaderText = "MServiceRemindDays"
        Me.MServiceRemindDays.Name = "MServiceRemindDays"
        Me.MServiceRemindDays.Visible = False
        '
        'MServiceDueDate
        '
        Me.MServiceDueDate.DataPropertyName = "MServiceDueDate"
        Me.MServiceDueDate.HeaderText = "MServiceDueDate"
        Me.MServiceDueDate.Name = "MServiceDueDate"
        Me.MServiceDueDate.Visible = False
        '
        'MDueTittle
        '
        Me.MDueTittle.DataPropertyName = "MDueTittle"
        Me.MDueTittle.HeaderText = "MDueTittle"
        Me.MDueTittle.Name = "MDueTittle"
        Me.MDueTittle.Visible = False
        '
        'MNonTaxableValue
        '
        Me.MNonTaxableValue.DataPropertyName = "MNonTaxableValue"
        Me.MNonTaxableValue.HeaderText = "MNonTaxableValue"
        Me.MNonTaxableValue.Name = "MNonTaxableValue"
        Me.MNonTaxableValue.Visible = False
        '
        'MOrderType
        '
        Me.MOrderType.DataPropertyName = "MOrderType"
        Me.MOrderType.HeaderText = "MOrderType"
        Me.MOrderType.Name = "MOrderType"
        Me.MOrderType.Visible = False
        '
        'MSOrderRef
        '
        Me.MSOrderRef.DataPropertyName = "MSOrderRef"
        Me.MSOrderRef.HeaderText = "MSOrderRef"
        Me.MSOrderRef.Name = "MSOrderRef"
        Me.MSOrderRef.Visible = False
        '
        'MProfitPer
        '
        Me.MProfitPer.DataPropertyName = "MProfitPer"
        Me.MProfitPer.HeaderText = "MProfitPer"
        Me.MProfitPer.Name = "MProfitPer"
        Me.MProfitPer.Visible = False
        '
        'MFreeQty
        '
        Me.MFreeQty.DataPropertyName = "MFreeQty"
        Me.MFreeQty.HeaderText = "MFreeQty"
        Me.MFreeQty.Name = "MFreeQty"
        Me.MFreeQty.Visible = False
        '
        'MFreeAmt
        '
        Me.MFreeAmt.DataPropertyName = "MFreeAmt"
        Me.MFreeAmt.HeaderText = "MFreeAmt"
        Me.MFreeAmt.Name = "MFreeAmt"
        Me.MFreeAmt.Visible = False
        '
        'MFreePandL
        '
        Me.MFreePandL.DataPropertyName = "MFreePandL"
        Me.MFreePandL.HeaderText = "MFreePandL"
        Me.MFreePandL.Name = "MFreePandL"
        Me.MFreePandL.Visible = False
        '
        'MCountedQty
        '
        Me.MCountedQty.DataPropertyName = "MCountedQty"
        Me.MCountedQty.HeaderText = "MCountedQty"
        Me.MCountedQty.Name = "MCountedQty"
        Me.MCountedQty.Visible = False
        '
        'MNetCosting
        '
        Me.MNetCosting.DataPropertyName = "MNetCosting"
        Me.MNetCosting.HeaderText = "MNetCosting"
        Me.MNetCosting.Name = "MNetCosting"
        Me.MNetCosting.Visible = False
        '
        'MCoxtPlusTax
        '
        Me.MCoxtPlusTax.DataPropertyName = "MCoxtPlusTax"
        Me.MCoxtPlusTax.HeaderText = "MCoxtPlusTax"
        Me.MCoxtPlusTax.Name = "MCoxtPlusTax"
        Me.MCoxtPlusTax.Visible = False
        '
        'MOrderID
        '
        Me.MOrderID.DataPropertyName = "MOrderID"
        Me.MOrderID.HeaderText = "MOrderID"
        Me.MOrderID.Name = "MOrderID"
        Me.MOrderID.Visible = False
        '
        'MPrint
        '
        Me.MPrint.DataPropertyName = "MPrint"
        Me.MPrint.HeaderText = "MPrint"
        Me.MPrint.Name = "MPrint"
        Me.MPrint.Visible = False
        '
        'MKOTPass
        '
        Me.MKOTPass.DataPropertyName = "MKOTPass"
        Me.MKOTPass.HeaderText = "MKOTPass"
        Me.MKOTPass.Name = "MKOTPass"
        Me.MKOTPass.Visible = False
        '
        'MRebatePer
        '
        Me.MRebatePer.DataPropertyName = "MRebatePer"
        Me.MRebatePer.HeaderText = "MRebatePer"
        Me.MRebatePer.Name = "MRebatePer"
        Me.MRebatePer.Visible = False
        '
        'MRebateAmt
        '
        Me.MRebateAmt.DataPropertyName = "MRebateAmt"
        Me.MRebateAmt.HeaderText = "MRebateAmt"
        Me.MRebateAmt.Name = "MRebateAmt"
        Me.MRebateAmt.Visible = False
        '
        'MRebateSupplier
        '
        Me.MRebateSupplier.DataPropertyName = "MRebateSupplier"
        Me.MRebateSupplier.HeaderText = "MRebateSupplier"
        Me.MRebateSupplier.Name = "MRebateSupplier"
        Me.MRebateSupplier.Visible = False
        '
        'MLastCost
        '
        Me.MLastCost.DataPropertyName = "MLastCost"
        Me.MLastCost.HeaderText = "MLastCost"
        Me.MLastCost.Name = "MLastCost"
        Me.MLastCost.Visible = False
        '
        'MLastCostTotal
        '
        Me.MLastCostTotal.DataPropertyName = "MLastCostTotal"
        Me.MLastCostTotal.HeaderText = "MLastCostTotal"
        Me.MLastCostTotal.Name = "MLastCostTotal"
        Me.MLastCostTotal.Visible = False
        '
        'MAverageCost
        '
        Me.MAverageCost.DataPropertyName = "MAverageCost"
        Me.MAverageCost.HeaderText = "MAverageCost"
        Me.MAverageCost.Name = "MAverageCost"
        Me.MAverageCost.Visible = False
        '
        'MAverageCostTotal
        '
        Me.MAverageCostTotal.DataPropertyName = "MAverageCostTotal"
        Me.MAverageCostTotal.HeaderText = "MAverageCostTotal"
        Me.MAverageCostTotal.Name = "MAverageCostTotal"
        Me.MAverageCostTotal.Visible = False
        '
        'MlandingCost
        '
        Me.MlandingCost.DataPropertyName = "MlandingCost"
        Me.MlandingCost.HeaderText = "MlandingCost"
        Me.MlandingCost.Name = "MlandingCost"
        Me.MlandingCost.Visible = False
        '
        'MlandingCostTotal
        '
        Me.MlandingCostTotal.DataPropertyName = "MlandingCostTotal"
        Me.MlandingCostTotal.HeaderText = "MlandingCostTotal"
        Me.MlandingCostTotal.Name = "MlandingCostTotal"
        Me.MlandingCostTotal.Visible = False
        '
        'MImageURL
        '
        Me.MImageURL.DataPropertyName = "MImageURL"
        Me.MImageURL.HeaderText = "MImageURL"
        Me.MImageURL.Name = "MImageURL"
        Me.MImageURL.Visible = False
        '
        'MImage
        '
        Me.MImage.DataPropertyName = "MImage"
        Me.MImage.HeaderText = "MImage"
        Me.MImage.Name = "MImage"
        Me.MImage.Visible = False
        '
        'MUniqueLineIDVoucher
        '
        Me.MUniqueLineIDVoucher.DataPropertyName = "MUniqueLineIDVoucher"
        Me.MUniqueLineIDVoucher.HeaderText = "MUniqueLineIDVoucher"
        Me.MUniqueLineIDVoucher.Name = "MUniqueLineIDVoucher"
        '
        'MUniqueLineIDTarget
        '
        Me.MUniqueLineIDTarget.DataPropertyName = "MUniqueLineIDTarget"
        Me.MUniqueLineIDTarget.HeaderText = "MUniqueLineIDTarget"
        Me.MUniqueLineIDTarget.Name = "MUniqueLineIDTarget"
        '
        'MUniqueLineIDTargetVcType
        '
        Me.MUniqueLineIDTargetVcType.DataPropertyName = "MUniqueLineIDTargetVcType"
        Me.MUniqueLineIDTargetVcType.HeaderText = "MUniqueLineIDTargetVcType"
        Me.MUniqueLineIDTargetVcType.Name = "MUniqueLineIDTargetVcType"
        '
        'ProcessBtn
        '
        Me.ProcessBtn.BackColor = System.Drawing.Color.Teal
        Me.ProcessBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ProcessBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ProcessBtn.FlatAppearance.BorderSize = 0
        Me.ProcessBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ProcessBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ProcessBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProcessBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ProcessBtn.ForeColor = System.Drawing.Color.White
        Me.ProcessBtn.Location = New System.Drawing.Point(834, 478)
        Me.ProcessBtn.Name = "ProcessBtn"
        Me.ProcessBtn.Size = New System.Drawing.Size(224, 29)
        Me.ProcessBtn.TabIndex = 436
        Me.ProcessBtn.Text = "Import    >>"
        Me.ProcessBtn.UseVisualStyleBackColor = False
        '
        'ImportingFrmV2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1070, 530)
        Me.Controls.Add(Me.ProcessBtn)
        Me.Controls.Add(Me.TransactionsTBLDataGridView1)
        Me.Controls.Add(Me.FillByMBranchMVoucherNameMInvNoToolStrip)
        Me.Controls.Add(Me.TransactionSingleTBLBindingNavigator)
        Me.Controls.Add(Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ImportingFrmV2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ImportingFrmV2"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransactionSingleTBLBindingNavigator.ResumeLayout(False)
        Me.TransactionSingleTBLBindingNavigator.PerformLayout()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.ResumeLayout(False)
        Me.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip.PerformLayout()
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.ResumeLayout(False)
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.PerformLayout()
        CType(Me.TransactionsTBLDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
