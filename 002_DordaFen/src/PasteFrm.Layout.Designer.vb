Namespace Global.DordaFen
Partial Class PasteFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UserNameLabel As System.Windows.Forms.Label
        Dim CopyBranchLabel As System.Windows.Forms.Label
        Dim CopyVoucherLabel As System.Windows.Forms.Label
        Dim CopyVoucherNumberLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PasteFrm))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle159 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1591 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1592 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1593 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1594 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1595 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1596 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1597 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1598 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1599 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15910 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15911 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15912 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15913 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15914 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15915 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15916 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15917 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15918 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15919 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15920 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15921 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15922 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15923 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15924 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15925 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15926 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15927 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15928 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15929 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15930 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15931 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15932 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15933 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15934 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15935 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15936 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15937 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15938 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15939 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15940 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15941 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15942 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15943 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15944 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15945 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15946 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15947 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15948 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15949 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15950 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15951 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15952 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15953 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UserAcc2BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.UserAcc2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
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
        Me.UserAcc2BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.CopyBranchTextBox = New System.Windows.Forms.TextBox()
        Me.CopyVoucherTextBox = New System.Windows.Forms.TextBox()
        Me.CopyVoucherNumberTextBox = New System.Windows.Forms.TextBox()
        Me.FillByUserNameToolStrip = New System.Windows.Forms.ToolStrip()
        Me.UserNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.UserNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByUserNameToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.TransactionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewButtonColumn()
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
        Me.DataGridViewTextBoxColumn135 = New System.Windows.Forms.DataGridViewButtonColumn()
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
        Me.DataGridViewTextBoxColumn167 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn168 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBatchStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MUnitConvStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDestinationBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTransactionBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MProcessStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.MStkLocation = New System.Windows.Forms.DataGridViewButtonColumn()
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
        Me.DataGridViewTextBoxColumn474 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MProfitPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MFreeQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MFreeAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MFreePandL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCountedQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNetCosting = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCoxtPlusTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MOrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MPrint = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MKOTPass = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MRebatePer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRebateAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRebateSupplier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MLastCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MLastCostTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MAverageCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MAverageCostTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MlandingCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MlandingCostTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImageURL = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.MImage = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FillByMBranchMVoucherNameMInvNoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MVoucherNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MVoucherNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MInvNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MInvNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMBranchMVoucherNameMInvNoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSVoucherNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSInvNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSInvNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TransactionSingleTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn257 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn258 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn259 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn260 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn261 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn262 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn263 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn264 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn265 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn266 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn267 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn268 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn269 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn270 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn271 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn272 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn273 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn274 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn275 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn276 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn277 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn278 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn279 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn280 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn281 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn282 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn283 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn284 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn285 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn286 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn287 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn288 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn289 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn290 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn291 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn292 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn293 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn294 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn295 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn296 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn297 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn298 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn299 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn300 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn301 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn302 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn303 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSProjectRef = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSArea = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTAXCatShortNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSPartyState = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSPartyStateCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSGSTTransactonType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSGSTBusinessType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvCurrencyNM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvCurrencyRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvPriceTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvDiscTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvNetPriceTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvTaxTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvNetTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSConvInwords = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.MSNonTaxableValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSPartyMob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSPartyAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSOrderType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSOrderRef = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSProfitPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSShift = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSFreeQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSFreeAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSOrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTaxCalculationMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsDocNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsCurrency = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsBillAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsCIFValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsDuty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsTaxable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsVAT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsOtherCharges = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsDefinite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCustomsMOP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserAcc2TableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.PasteBtn = New System.Windows.Forms.Button()
        UserNameLabel = New System.Windows.Forms.Label()
        CopyBranchLabel = New System.Windows.Forms.Label()
        CopyVoucherLabel = New System.Windows.Forms.Label()
        CopyVoucherNumberLabel = New System.Windows.Forms.Label()
        CType(Me.UserAcc2BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UserAcc2BindingNavigator.SuspendLayout()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByUserNameToolStrip.SuspendLayout()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.SuspendLayout()
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStrip.SuspendLayout()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UserNameLabel
        '
        UserNameLabel.AutoSize = True
        UserNameLabel.Location = New System.Drawing.Point(924, 42)
        UserNameLabel.Name = "UserNameLabel"
        UserNameLabel.Size = New System.Drawing.Size(63, 13)
        UserNameLabel.TabIndex = 1
        UserNameLabel.Text = "User Name:"
        AddHandler UserNameLabel.Click, AddressOf Me.UserNameLabel_Click
        '
        'CopyBranchLabel
        '
        CopyBranchLabel.AutoSize = True
        CopyBranchLabel.Location = New System.Drawing.Point(916, 71)
        CopyBranchLabel.Name = "CopyBranchLabel"
        CopyBranchLabel.Size = New System.Drawing.Size(71, 13)
        CopyBranchLabel.TabIndex = 3
        CopyBranchLabel.Text = "Copy Branch:"
        '
        'CopyVoucherLabel
        '
        CopyVoucherLabel.AutoSize = True
        CopyVoucherLabel.Location = New System.Drawing.Point(910, 97)
        CopyVoucherLabel.Name = "CopyVoucherLabel"
        CopyVoucherLabel.Size = New System.Drawing.Size(77, 13)
        CopyVoucherLabel.TabIndex = 5
        CopyVoucherLabel.Text = "Copy Voucher:"
        '
        'CopyVoucherNumberLabel
        '
        CopyVoucherNumberLabel.AutoSize = True
        CopyVoucherNumberLabel.Location = New System.Drawing.Point(870, 123)
        CopyVoucherNumberLabel.Name = "CopyVoucherNumberLabel"
        CopyVoucherNumberLabel.Size = New System.Drawing.Size(117, 13)
        CopyVoucherNumberLabel.TabIndex = 7
        CopyVoucherNumberLabel.Text = "Copy Voucher Number:"
        '
        'UserAcc2BindingNavigator
        '
        Me.UserAcc2BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.UserAcc2BindingNavigator.BindingSource = Me.UserAcc2BindingSource
        Me.UserAcc2BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UserAcc2BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.UserAcc2BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.UserAcc2BindingNavigatorSaveItem})
        Me.UserAcc2BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UserAcc2BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UserAcc2BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UserAcc2BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UserAcc2BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UserAcc2BindingNavigator.Name = "UserAcc2BindingNavigator"
        Me.UserAcc2BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UserAcc2BindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.UserAcc2BindingNavigator.TabIndex = 0
        Me.UserAcc2BindingNavigator.Text = "BindingNavigator1"
        Me.UserAcc2BindingNavigator.Visible = False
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
        'UserAcc2BindingSource
        '
        Me.UserAcc2BindingSource.DataMember = "UserAcc2"
        Me.UserAcc2BindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'UserAcc2BindingNavigatorSaveItem
        '
        Me.UserAcc2BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UserAcc2BindingNavigatorSaveItem.Image = CType(resources.GetObject("UserAcc2BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UserAcc2BindingNavigatorSaveItem.Name = "UserAcc2BindingNavigatorSaveItem"
        Me.UserAcc2BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.UserAcc2BindingNavigatorSaveItem.Text = "Save Data"
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "UserName", True))
        Me.UserNameTextBox.Location = New System.Drawing.Point(993, 42)
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UserNameTextBox.TabIndex = 2
        '
        'CopyBranchTextBox
        '
        Me.CopyBranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "CopyBranch", True))
        Me.CopyBranchTextBox.Location = New System.Drawing.Point(993, 68)
        Me.CopyBranchTextBox.Name = "CopyBranchTextBox"
        Me.CopyBranchTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CopyBranchTextBox.TabIndex = 4
        '
        'CopyVoucherTextBox
        '
        Me.CopyVoucherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "CopyVoucher", True))
        Me.CopyVoucherTextBox.Location = New System.Drawing.Point(993, 94)
        Me.CopyVoucherTextBox.Name = "CopyVoucherTextBox"
        Me.CopyVoucherTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CopyVoucherTextBox.TabIndex = 6
        '
        'CopyVoucherNumberTextBox
        '
        Me.CopyVoucherNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "CopyVoucherNumber", True))
        Me.CopyVoucherNumberTextBox.Location = New System.Drawing.Point(993, 120)
        Me.CopyVoucherNumberTextBox.Name = "CopyVoucherNumberTextBox"
        Me.CopyVoucherNumberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CopyVoucherNumberTextBox.TabIndex = 8
        '
        'FillByUserNameToolStrip
        '
        Me.FillByUserNameToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserNameToolStripLabel, Me.UserNameToolStripTextBox, Me.FillByUserNameToolStripButton, Me.ToolStripButton1})
        Me.FillByUserNameToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByUserNameToolStrip.Name = "FillByUserNameToolStrip"
        Me.FillByUserNameToolStrip.Size = New System.Drawing.Size(1137, 25)
        Me.FillByUserNameToolStrip.TabIndex = 9
        Me.FillByUserNameToolStrip.Text = "FillByUserNameToolStrip"
        Me.FillByUserNameToolStrip.Visible = False
        '
        'UserNameToolStripLabel
        '
        Me.UserNameToolStripLabel.Name = "UserNameToolStripLabel"
        Me.UserNameToolStripLabel.Size = New System.Drawing.Size(65, 22)
        Me.UserNameToolStripLabel.Text = "UserName:"
        '
        'UserNameToolStripTextBox
        '
        Me.UserNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.UserNameToolStripTextBox.Name = "UserNameToolStripTextBox"
        Me.UserNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByUserNameToolStripButton
        '
        Me.FillByUserNameToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByUserNameToolStripButton.Name = "FillByUserNameToolStripButton"
        Me.FillByUserNameToolStripButton.Size = New System.Drawing.Size(94, 22)
        Me.FillByUserNameToolStripButton.Text = "FillByUserName"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'TransactionsTBLDataGridView
        '
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        Me.TransactionsTBLDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TransactionsTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionsTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.TransactionsTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168, Me.MBatchStatus, Me.MUnitConvStatus, Me.MDestinationBranch, Me.MTransactionBranch, Me.MProcessStatus, Me.MBatchPackingDt, Me.MItemDescription, Me.MImportingReference, Me.MPartyItemReference, Me.MWarranty, Me.MCountryOfOrigin, Me.MCustomize1, Me.MCustomize2, Me.MCustomize3, Me.MImportVoucher, Me.MImportVoucherNo, Me.MImportVoucherReference, Me.MImportVoucherDate, Me.MStkLocation, Me.MProjectRef, Me.MArea, Me.MTotalCost, Me.MTAXCatShortNo, Me.MRateExtraAddDivided, Me.MTotalLandingCost, Me.MLandingCostPerUnit, Me.MPartyState, Me.MPartyStateCode, Me.MGSTTransactonType, Me.MGSTBusinessType, Me.MConvCurrencyNM, Me.MConvCurrencyRate, Me.MConvItemRate, Me.MConvPriceTotal, Me.MConvDiscTotal, Me.MConvNetPrice, Me.MConvTaxTotal, Me.MConvNetTotal, Me.MUpdRetaiPricePer, Me.MUpdRetaiPriceAmt, Me.MUpdWholesalePricePer, Me.MUpdWholesalePriceAmt, Me.MUpdMRPPer, Me.MUpdMRPAmt, Me.MSection, Me.MServiceReminder, Me.MServiceRemindDays, Me.MServiceDueDate, Me.MDueTittle, Me.MNonTaxableValue, Me.MOrderType, Me.DataGridViewTextBoxColumn474, Me.MProfitPer, Me.MFreeQty, Me.MFreeAmt, Me.MFreePandL, Me.MCountedQty, Me.MNetCosting, Me.MCoxtPlusTax, Me.MOrderID, Me.MPrint, Me.MKOTPass, Me.MRebatePer, Me.MRebateAmt, Me.MRebateSupplier, Me.MLastCost, Me.MLastCostTotal, Me.MAverageCost, Me.MAverageCostTotal, Me.MlandingCost, Me.MlandingCostTotal, Me.MImageURL, Me.MImage})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(886, 146)
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.RowHeadersVisible = False
        Me.TransactionsTBLDataGridView.RowHeadersWidth = 51
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(345, 217)
        Me.TransactionsTBLDataGridView.TabIndex = 14
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "MID"
        Me.DataGridViewTextBoxColumn111.HeaderText = "MID"
        Me.DataGridViewTextBoxColumn111.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.ReadOnly = True
        Me.DataGridViewTextBoxColumn111.Visible = False
        Me.DataGridViewTextBoxColumn111.Width = 125
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "MVoucherName"
        Me.DataGridViewTextBoxColumn112.HeaderText = "MVoucherName"
        Me.DataGridViewTextBoxColumn112.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.ReadOnly = True
        Me.DataGridViewTextBoxColumn112.Visible = False
        Me.DataGridViewTextBoxColumn112.Width = 125
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "MVoucherType"
        Me.DataGridViewTextBoxColumn113.HeaderText = "MVoucherType"
        Me.DataGridViewTextBoxColumn113.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.ReadOnly = True
        Me.DataGridViewTextBoxColumn113.Visible = False
        Me.DataGridViewTextBoxColumn113.Width = 125
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "MInvNo"
        Me.DataGridViewTextBoxColumn114.HeaderText = "MInvNo"
        Me.DataGridViewTextBoxColumn114.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.ReadOnly = True
        Me.DataGridViewTextBoxColumn114.Visible = False
        Me.DataGridViewTextBoxColumn114.Width = 125
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn115.HeaderText = "MParty"
        Me.DataGridViewTextBoxColumn115.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.ReadOnly = True
        Me.DataGridViewTextBoxColumn115.Visible = False
        Me.DataGridViewTextBoxColumn115.Width = 125
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "MTaxNo"
        Me.DataGridViewTextBoxColumn116.HeaderText = "MTaxNo"
        Me.DataGridViewTextBoxColumn116.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.ReadOnly = True
        Me.DataGridViewTextBoxColumn116.Visible = False
        Me.DataGridViewTextBoxColumn116.Width = 125
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "MReference"
        Me.DataGridViewTextBoxColumn117.HeaderText = "MReference"
        Me.DataGridViewTextBoxColumn117.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.ReadOnly = True
        Me.DataGridViewTextBoxColumn117.Visible = False
        Me.DataGridViewTextBoxColumn117.Width = 125
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "MDate"
        DataGridViewCellStyle9.Format = "d"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn118.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn118.HeaderText = "MDate"
        Me.DataGridViewTextBoxColumn118.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.ReadOnly = True
        Me.DataGridViewTextBoxColumn118.Visible = False
        Me.DataGridViewTextBoxColumn118.Width = 125
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "MTime"
        DataGridViewCellStyle11.Format = "t"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn119.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn119.HeaderText = "MTime"
        Me.DataGridViewTextBoxColumn119.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        Me.DataGridViewTextBoxColumn119.ReadOnly = True
        Me.DataGridViewTextBoxColumn119.Visible = False
        Me.DataGridViewTextBoxColumn119.Width = 125
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "MPriceList"
        Me.DataGridViewTextBoxColumn120.HeaderText = "MPriceList"
        Me.DataGridViewTextBoxColumn120.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        Me.DataGridViewTextBoxColumn120.ReadOnly = True
        Me.DataGridViewTextBoxColumn120.Visible = False
        Me.DataGridViewTextBoxColumn120.Width = 125
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "MEmployee"
        Me.DataGridViewTextBoxColumn121.HeaderText = "Employee"
        Me.DataGridViewTextBoxColumn121.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        Me.DataGridViewTextBoxColumn121.ReadOnly = True
        Me.DataGridViewTextBoxColumn121.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn121.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "MMop"
        Me.DataGridViewTextBoxColumn122.HeaderText = "MMop"
        Me.DataGridViewTextBoxColumn122.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        Me.DataGridViewTextBoxColumn122.ReadOnly = True
        Me.DataGridViewTextBoxColumn122.Visible = False
        Me.DataGridViewTextBoxColumn122.Width = 125
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "MUser"
        Me.DataGridViewTextBoxColumn123.HeaderText = "MUser"
        Me.DataGridViewTextBoxColumn123.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        Me.DataGridViewTextBoxColumn123.ReadOnly = True
        Me.DataGridViewTextBoxColumn123.Visible = False
        Me.DataGridViewTextBoxColumn123.Width = 125
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "MBranch"
        Me.DataGridViewTextBoxColumn124.HeaderText = "MBranch"
        Me.DataGridViewTextBoxColumn124.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        Me.DataGridViewTextBoxColumn124.ReadOnly = True
        Me.DataGridViewTextBoxColumn124.Visible = False
        Me.DataGridViewTextBoxColumn124.Width = 125
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "MSlNo"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn125.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn125.HeaderText = "SNo"
        Me.DataGridViewTextBoxColumn125.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        Me.DataGridViewTextBoxColumn125.ReadOnly = True
        Me.DataGridViewTextBoxColumn125.Width = 125
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn126.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn126.MinimumWidth = 125
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        Me.DataGridViewTextBoxColumn126.ReadOnly = True
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "MItemNameOthLang"
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DataGridViewTextBoxColumn127.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn127.HeaderText = "Def Language"
        Me.DataGridViewTextBoxColumn127.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        Me.DataGridViewTextBoxColumn127.ReadOnly = True
        Me.DataGridViewTextBoxColumn127.Width = 125
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn128.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn128.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        Me.DataGridViewTextBoxColumn128.ReadOnly = True
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "MBarcode"
        Me.DataGridViewTextBoxColumn129.HeaderText = "Barcode"
        Me.DataGridViewTextBoxColumn129.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        Me.DataGridViewTextBoxColumn129.ReadOnly = True
        Me.DataGridViewTextBoxColumn129.Width = 125
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "MModeOfItem"
        Me.DataGridViewTextBoxColumn130.HeaderText = "Mode"
        Me.DataGridViewTextBoxColumn130.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        Me.DataGridViewTextBoxColumn130.ReadOnly = True
        Me.DataGridViewTextBoxColumn130.Width = 125
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn131.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn131.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        Me.DataGridViewTextBoxColumn131.ReadOnly = True
        Me.DataGridViewTextBoxColumn131.Width = 125
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "MCategory"
        Me.DataGridViewTextBoxColumn132.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn132.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        Me.DataGridViewTextBoxColumn132.ReadOnly = True
        Me.DataGridViewTextBoxColumn132.Width = 125
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.DataPropertyName = "MManufacturer"
        Me.DataGridViewTextBoxColumn133.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn133.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        Me.DataGridViewTextBoxColumn133.ReadOnly = True
        Me.DataGridViewTextBoxColumn133.Width = 125
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "MRack"
        Me.DataGridViewTextBoxColumn134.HeaderText = "Rack"
        Me.DataGridViewTextBoxColumn134.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        Me.DataGridViewTextBoxColumn134.ReadOnly = True
        Me.DataGridViewTextBoxColumn134.Width = 125
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.DataPropertyName = "MBatchCode"
        Me.DataGridViewTextBoxColumn135.HeaderText = "BatchCode"
        Me.DataGridViewTextBoxColumn135.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        Me.DataGridViewTextBoxColumn135.ReadOnly = True
        Me.DataGridViewTextBoxColumn135.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn135.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn135.Width = 125
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "MBatchExpiry"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.Format = "d"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn136.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn136.HeaderText = "Expiry Date"
        Me.DataGridViewTextBoxColumn136.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        Me.DataGridViewTextBoxColumn136.ReadOnly = True
        Me.DataGridViewTextBoxColumn136.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn136.Width = 125
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "MTaxClass"
        Me.DataGridViewTextBoxColumn137.HeaderText = "Tax Class / HSN"
        Me.DataGridViewTextBoxColumn137.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        Me.DataGridViewTextBoxColumn137.ReadOnly = True
        Me.DataGridViewTextBoxColumn137.Width = 125
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "MTaxPer"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.DataGridViewTextBoxColumn138.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn138.HeaderText = "Tax %"
        Me.DataGridViewTextBoxColumn138.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        Me.DataGridViewTextBoxColumn138.ReadOnly = True
        Me.DataGridViewTextBoxColumn138.Width = 125
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "MQty"
        DataGridViewCellStyle159.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle159.Format = "N3"
        DataGridViewCellStyle159.NullValue = "0"
        Me.DataGridViewTextBoxColumn139.DefaultCellStyle = DataGridViewCellStyle159
        Me.DataGridViewTextBoxColumn139.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn139.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        Me.DataGridViewTextBoxColumn139.Width = 125
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "MQtyIN"
        DataGridViewCellStyle1591.NullValue = "0"
        Me.DataGridViewTextBoxColumn140.DefaultCellStyle = DataGridViewCellStyle1591
        Me.DataGridViewTextBoxColumn140.HeaderText = "QtyIN"
        Me.DataGridViewTextBoxColumn140.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        Me.DataGridViewTextBoxColumn140.ReadOnly = True
        Me.DataGridViewTextBoxColumn140.Visible = False
        Me.DataGridViewTextBoxColumn140.Width = 125
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "MQtyOUT"
        DataGridViewCellStyle1592.NullValue = "0"
        Me.DataGridViewTextBoxColumn141.DefaultCellStyle = DataGridViewCellStyle1592
        Me.DataGridViewTextBoxColumn141.HeaderText = "QtyOUT"
        Me.DataGridViewTextBoxColumn141.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        Me.DataGridViewTextBoxColumn141.ReadOnly = True
        Me.DataGridViewTextBoxColumn141.Visible = False
        Me.DataGridViewTextBoxColumn141.Width = 125
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "MRate"
        DataGridViewCellStyle1593.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1593.NullValue = Nothing
        Me.DataGridViewTextBoxColumn142.DefaultCellStyle = DataGridViewCellStyle1593
        Me.DataGridViewTextBoxColumn142.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn142.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.Width = 125
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "MDiscountPercPerItem"
        DataGridViewCellStyle1594.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1594.Format = "N2"
        Me.DataGridViewTextBoxColumn143.DefaultCellStyle = DataGridViewCellStyle1594
        Me.DataGridViewTextBoxColumn143.HeaderText = "Disc %"
        Me.DataGridViewTextBoxColumn143.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.Width = 125
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "MDiscAmtPerItem"
        DataGridViewCellStyle1595.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1595.Format = "N2"
        Me.DataGridViewTextBoxColumn144.DefaultCellStyle = DataGridViewCellStyle1595
        Me.DataGridViewTextBoxColumn144.HeaderText = "Disc Amt"
        Me.DataGridViewTextBoxColumn144.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        Me.DataGridViewTextBoxColumn144.Width = 125
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "MTaxableRatePerItem"
        DataGridViewCellStyle1596.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1596.Format = "N2"
        Me.DataGridViewTextBoxColumn145.DefaultCellStyle = DataGridViewCellStyle1596
        Me.DataGridViewTextBoxColumn145.HeaderText = "Taxable Amt"
        Me.DataGridViewTextBoxColumn145.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        Me.DataGridViewTextBoxColumn145.ReadOnly = True
        Me.DataGridViewTextBoxColumn145.Width = 125
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "MTaxRatePerItem"
        DataGridViewCellStyle1597.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1597.Format = "N2"
        Me.DataGridViewTextBoxColumn146.DefaultCellStyle = DataGridViewCellStyle1597
        Me.DataGridViewTextBoxColumn146.HeaderText = "Tax"
        Me.DataGridViewTextBoxColumn146.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        Me.DataGridViewTextBoxColumn146.ReadOnly = True
        Me.DataGridViewTextBoxColumn146.Width = 125
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "MTaxableRateWithTax"
        DataGridViewCellStyle1598.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1598.Format = "N2"
        Me.DataGridViewTextBoxColumn147.DefaultCellStyle = DataGridViewCellStyle1598
        Me.DataGridViewTextBoxColumn147.HeaderText = "NetRate"
        Me.DataGridViewTextBoxColumn147.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        Me.DataGridViewTextBoxColumn147.ReadOnly = True
        Me.DataGridViewTextBoxColumn147.Width = 125
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "MSgstPer"
        DataGridViewCellStyle1599.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1599.Format = "N2"
        Me.DataGridViewTextBoxColumn148.DefaultCellStyle = DataGridViewCellStyle1599
        Me.DataGridViewTextBoxColumn148.HeaderText = "SGST%"
        Me.DataGridViewTextBoxColumn148.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        Me.DataGridViewTextBoxColumn148.ReadOnly = True
        Me.DataGridViewTextBoxColumn148.Width = 125
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "MSgstAmtTotal"
        DataGridViewCellStyle15910.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15910.Format = "N2"
        Me.DataGridViewTextBoxColumn149.DefaultCellStyle = DataGridViewCellStyle15910
        Me.DataGridViewTextBoxColumn149.HeaderText = "SGST Amt"
        Me.DataGridViewTextBoxColumn149.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        Me.DataGridViewTextBoxColumn149.ReadOnly = True
        Me.DataGridViewTextBoxColumn149.Width = 125
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "MCgstPer"
        DataGridViewCellStyle15911.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15911.Format = "N2"
        Me.DataGridViewTextBoxColumn150.DefaultCellStyle = DataGridViewCellStyle15911
        Me.DataGridViewTextBoxColumn150.HeaderText = "CGST %"
        Me.DataGridViewTextBoxColumn150.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        Me.DataGridViewTextBoxColumn150.ReadOnly = True
        Me.DataGridViewTextBoxColumn150.Width = 125
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.DataPropertyName = "MCgstAmtTotal"
        DataGridViewCellStyle15912.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15912.Format = "N2"
        Me.DataGridViewTextBoxColumn151.DefaultCellStyle = DataGridViewCellStyle15912
        Me.DataGridViewTextBoxColumn151.HeaderText = "CGST Amt"
        Me.DataGridViewTextBoxColumn151.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        Me.DataGridViewTextBoxColumn151.ReadOnly = True
        Me.DataGridViewTextBoxColumn151.Width = 125
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "MIGstPer"
        DataGridViewCellStyle15913.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15913.Format = "N2"
        Me.DataGridViewTextBoxColumn152.DefaultCellStyle = DataGridViewCellStyle15913
        Me.DataGridViewTextBoxColumn152.HeaderText = "IGST %"
        Me.DataGridViewTextBoxColumn152.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        Me.DataGridViewTextBoxColumn152.ReadOnly = True
        Me.DataGridViewTextBoxColumn152.Width = 125
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "MIgstAmtTotal"
        DataGridViewCellStyle15914.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15914.Format = "N2"
        Me.DataGridViewTextBoxColumn153.DefaultCellStyle = DataGridViewCellStyle15914
        Me.DataGridViewTextBoxColumn153.HeaderText = "IGST Amt"
        Me.DataGridViewTextBoxColumn153.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        Me.DataGridViewTextBoxColumn153.ReadOnly = True
        Me.DataGridViewTextBoxColumn153.Width = 125
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "MCessPer"
        DataGridViewCellStyle15915.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15915.Format = "N2"
        Me.DataGridViewTextBoxColumn154.DefaultCellStyle = DataGridViewCellStyle15915
        Me.DataGridViewTextBoxColumn154.HeaderText = "CESS %"
        Me.DataGridViewTextBoxColumn154.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        Me.DataGridViewTextBoxColumn154.ReadOnly = True
        Me.DataGridViewTextBoxColumn154.Width = 125
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "MCessAmtTotal"
        DataGridViewCellStyle15916.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15916.Format = "N2"
        Me.DataGridViewTextBoxColumn155.DefaultCellStyle = DataGridViewCellStyle15916
        Me.DataGridViewTextBoxColumn155.HeaderText = "CESS Amt"
        Me.DataGridViewTextBoxColumn155.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        Me.DataGridViewTextBoxColumn155.ReadOnly = True
        Me.DataGridViewTextBoxColumn155.Width = 125
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "MGrandTotal"
        DataGridViewCellStyle15917.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15917.Format = "N2"
        Me.DataGridViewTextBoxColumn156.DefaultCellStyle = DataGridViewCellStyle15917
        Me.DataGridViewTextBoxColumn156.HeaderText = "Total - Excl TAX"
        Me.DataGridViewTextBoxColumn156.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        Me.DataGridViewTextBoxColumn156.Width = 125
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "MDiscountTotal"
        DataGridViewCellStyle15918.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15918.Format = "N2"
        Me.DataGridViewTextBoxColumn157.DefaultCellStyle = DataGridViewCellStyle15918
        Me.DataGridViewTextBoxColumn157.HeaderText = "Disc Total"
        Me.DataGridViewTextBoxColumn157.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        Me.DataGridViewTextBoxColumn157.Width = 125
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "MTaxableTotal"
        DataGridViewCellStyle15919.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15919.Format = "N2"
        Me.DataGridViewTextBoxColumn158.DefaultCellStyle = DataGridViewCellStyle15919
        Me.DataGridViewTextBoxColumn158.HeaderText = "Taxable Total"
        Me.DataGridViewTextBoxColumn158.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        Me.DataGridViewTextBoxColumn158.ReadOnly = True
        Me.DataGridViewTextBoxColumn158.Width = 125
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "MTaxTotal"
        DataGridViewCellStyle15920.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15920.Format = "N2"
        Me.DataGridViewTextBoxColumn159.DefaultCellStyle = DataGridViewCellStyle15920
        Me.DataGridViewTextBoxColumn159.HeaderText = "Tax Total"
        Me.DataGridViewTextBoxColumn159.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        Me.DataGridViewTextBoxColumn159.ReadOnly = True
        Me.DataGridViewTextBoxColumn159.Width = 125
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "MNetTotal"
        DataGridViewCellStyle15921.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15921.Format = "N2"
        Me.DataGridViewTextBoxColumn160.DefaultCellStyle = DataGridViewCellStyle15921
        Me.DataGridViewTextBoxColumn160.HeaderText = "Total - Incl TAX"
        Me.DataGridViewTextBoxColumn160.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        Me.DataGridViewTextBoxColumn160.Width = 125
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "MCostRate"
        DataGridViewCellStyle15922.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15922.Format = "N2"
        DataGridViewCellStyle15922.NullValue = Nothing
        Me.DataGridViewTextBoxColumn161.DefaultCellStyle = DataGridViewCellStyle15922
        Me.DataGridViewTextBoxColumn161.HeaderText = "Cost Price"
        Me.DataGridViewTextBoxColumn161.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        Me.DataGridViewTextBoxColumn161.ReadOnly = True
        Me.DataGridViewTextBoxColumn161.Width = 125
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "MSalesRate"
        DataGridViewCellStyle15923.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15923.Format = "N2"
        Me.DataGridViewTextBoxColumn162.DefaultCellStyle = DataGridViewCellStyle15923
        Me.DataGridViewTextBoxColumn162.HeaderText = "MSalesRate"
        Me.DataGridViewTextBoxColumn162.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        Me.DataGridViewTextBoxColumn162.ReadOnly = True
        Me.DataGridViewTextBoxColumn162.Visible = False
        Me.DataGridViewTextBoxColumn162.Width = 125
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "MWholeSaleRate"
        DataGridViewCellStyle15924.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15924.Format = "N2"
        Me.DataGridViewTextBoxColumn163.DefaultCellStyle = DataGridViewCellStyle15924
        Me.DataGridViewTextBoxColumn163.HeaderText = "MWholeSaleRate"
        Me.DataGridViewTextBoxColumn163.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        Me.DataGridViewTextBoxColumn163.ReadOnly = True
        Me.DataGridViewTextBoxColumn163.Visible = False
        Me.DataGridViewTextBoxColumn163.Width = 125
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "MMrpRate"
        DataGridViewCellStyle15925.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15925.Format = "N2"
        Me.DataGridViewTextBoxColumn164.DefaultCellStyle = DataGridViewCellStyle15925
        Me.DataGridViewTextBoxColumn164.HeaderText = "MMrpRate"
        Me.DataGridViewTextBoxColumn164.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        Me.DataGridViewTextBoxColumn164.ReadOnly = True
        Me.DataGridViewTextBoxColumn164.Visible = False
        Me.DataGridViewTextBoxColumn164.Width = 125
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "MProfitPerQty"
        DataGridViewCellStyle15926.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15926.Format = "N2"
        Me.DataGridViewTextBoxColumn165.DefaultCellStyle = DataGridViewCellStyle15926
        Me.DataGridViewTextBoxColumn165.HeaderText = "MProfitPerQty"
        Me.DataGridViewTextBoxColumn165.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        Me.DataGridViewTextBoxColumn165.ReadOnly = True
        Me.DataGridViewTextBoxColumn165.Visible = False
        Me.DataGridViewTextBoxColumn165.Width = 125
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "MProfitTotal"
        DataGridViewCellStyle15927.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15927.Format = "N2"
        Me.DataGridViewTextBoxColumn166.DefaultCellStyle = DataGridViewCellStyle15927
        Me.DataGridViewTextBoxColumn166.HeaderText = "MProfitTotal"
        Me.DataGridViewTextBoxColumn166.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        Me.DataGridViewTextBoxColumn166.ReadOnly = True
        Me.DataGridViewTextBoxColumn166.Visible = False
        Me.DataGridViewTextBoxColumn166.Width = 125
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "MLineDescription"
        DataGridViewCellStyle15928.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15928.Format = "N2"
        Me.DataGridViewTextBoxColumn167.DefaultCellStyle = DataGridViewCellStyle15928
        Me.DataGridViewTextBoxColumn167.HeaderText = "IMEI/Serial/Description"
        Me.DataGridViewTextBoxColumn167.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        Me.DataGridViewTextBoxColumn167.ReadOnly = True
        Me.DataGridViewTextBoxColumn167.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn167.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn167.Width = 125
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "MProcessingStatus"
        DataGridViewCellStyle15929.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15929.Format = "N2"
        Me.DataGridViewTextBoxColumn168.DefaultCellStyle = DataGridViewCellStyle15929
        Me.DataGridViewTextBoxColumn168.HeaderText = "MProcessingStatus"
        Me.DataGridViewTextBoxColumn168.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        Me.DataGridViewTextBoxColumn168.ReadOnly = True
        Me.DataGridViewTextBoxColumn168.Visible = False
        Me.DataGridViewTextBoxColumn168.Width = 125
        '
        'MBatchStatus
        '
        Me.MBatchStatus.DataPropertyName = "MBatchStatus"
        Me.MBatchStatus.HeaderText = "MBatchStatus"
        Me.MBatchStatus.MinimumWidth = 6
        Me.MBatchStatus.Name = "MBatchStatus"
        Me.MBatchStatus.ReadOnly = True
        Me.MBatchStatus.Visible = False
        Me.MBatchStatus.Width = 125
        '
        'MUnitConvStatus
        '
        Me.MUnitConvStatus.DataPropertyName = "MUnitConvStatus"
        Me.MUnitConvStatus.HeaderText = "MUnitConvStatus"
        Me.MUnitConvStatus.MinimumWidth = 6
        Me.MUnitConvStatus.Name = "MUnitConvStatus"
        Me.MUnitConvStatus.ReadOnly = True
        Me.MUnitConvStatus.Visible = False
        Me.MUnitConvStatus.Width = 125
        '
        'MDestinationBranch
        '
        Me.MDestinationBranch.DataPropertyName = "MDestinationBranch"
        Me.MDestinationBranch.HeaderText = "MDestinationBranch"
        Me.MDestinationBranch.MinimumWidth = 6
        Me.MDestinationBranch.Name = "MDestinationBranch"
        Me.MDestinationBranch.ReadOnly = True
        Me.MDestinationBranch.Visible = False
        Me.MDestinationBranch.Width = 125
        '
        'MTransactionBranch
        '
        Me.MTransactionBranch.DataPropertyName = "MTransactionBranch"
        Me.MTransactionBranch.HeaderText = "MTransactionBranch"
        Me.MTransactionBranch.MinimumWidth = 6
        Me.MTransactionBranch.Name = "MTransactionBranch"
        Me.MTransactionBranch.ReadOnly = True
        Me.MTransactionBranch.Visible = False
        Me.MTransactionBranch.Width = 125
        '
        'MProcessStatus
        '
        Me.MProcessStatus.DataPropertyName = "MProcessStatus"
        Me.MProcessStatus.HeaderText = "MProcessStatus"
        Me.MProcessStatus.MinimumWidth = 6
        Me.MProcessStatus.Name = "MProcessStatus"
        Me.MProcessStatus.ReadOnly = True
        Me.MProcessStatus.Visible = False
        Me.MProcessStatus.Width = 125
        '
        'MBatchPackingDt
        '
        Me.MBatchPackingDt.DataPropertyName = "MBatchPackingDt"
        Me.MBatchPackingDt.HeaderText = "MBatchPackingDt"
        Me.MBatchPackingDt.MinimumWidth = 6
        Me.MBatchPackingDt.Name = "MBatchPackingDt"
        Me.MBatchPackingDt.ReadOnly = True
        Me.MBatchPackingDt.Visible = False
        Me.MBatchPackingDt.Width = 125
        '
        'MItemDescription
        '
        Me.MItemDescription.DataPropertyName = "MItemDescription"
        Me.MItemDescription.HeaderText = "ItemDescription"
        Me.MItemDescription.MinimumWidth = 6
        Me.MItemDescription.Name = "MItemDescription"
        Me.MItemDescription.Width = 125
        '
        'MImportingReference
        '
        Me.MImportingReference.DataPropertyName = "MImportingReference"
        Me.MImportingReference.HeaderText = "ImportingReference"
        Me.MImportingReference.MinimumWidth = 6
        Me.MImportingReference.Name = "MImportingReference"
        Me.MImportingReference.Width = 125
        '
        'MPartyItemReference
        '
        Me.MPartyItemReference.DataPropertyName = "MPartyItemReference"
        Me.MPartyItemReference.HeaderText = "PartyItemReference"
        Me.MPartyItemReference.MinimumWidth = 6
        Me.MPartyItemReference.Name = "MPartyItemReference"
        Me.MPartyItemReference.Width = 125
        '
        'MWarranty
        '
        Me.MWarranty.DataPropertyName = "MWarranty"
        Me.MWarranty.HeaderText = "Warranty"
        Me.MWarranty.MinimumWidth = 6
        Me.MWarranty.Name = "MWarranty"
        Me.MWarranty.Width = 125
        '
        'MCountryOfOrigin
        '
        Me.MCountryOfOrigin.DataPropertyName = "MCountryOfOrigin"
        Me.MCountryOfOrigin.HeaderText = "CountryOfOrigin"
        Me.MCountryOfOrigin.MinimumWidth = 6
        Me.MCountryOfOrigin.Name = "MCountryOfOrigin"
        Me.MCountryOfOrigin.ReadOnly = True
        Me.MCountryOfOrigin.Width = 125
        '
        'MCustomize1
        '
        Me.MCustomize1.DataPropertyName = "MCustomize1"
        Me.MCustomize1.HeaderText = "Customize1"
        Me.MCustomize1.MinimumWidth = 6
        Me.MCustomize1.Name = "MCustomize1"
        Me.MCustomize1.Width = 125
        '
        'MCustomize2
        '
        Me.MCustomize2.DataPropertyName = "MCustomize2"
        Me.MCustomize2.HeaderText = "Customize2"
        Me.MCustomize2.MinimumWidth = 6
        Me.MCustomize2.Name = "MCustomize2"
        Me.MCustomize2.Width = 125
        '
        'MCustomize3
        '
        Me.MCustomize3.DataPropertyName = "MCustomize3"
        Me.MCustomize3.HeaderText = "Customize3"
        Me.MCustomize3.MinimumWidth = 6
        Me.MCustomize3.Name = "MCustomize3"
        Me.MCustomize3.Width = 125
        '
        'MImportVoucher
        '
        Me.MImportVoucher.DataPropertyName = "MImportVoucher"
        Me.MImportVoucher.HeaderText = "MImportVoucher"
        Me.MImportVoucher.MinimumWidth = 6
        Me.MImportVoucher.Name = "MImportVoucher"
        Me.MImportVoucher.Visible = False
        Me.MImportVoucher.Width = 125
        '
        'MImportVoucherNo
        '
        Me.MImportVoucherNo.DataPropertyName = "MImportVoucherNo"
        Me.MImportVoucherNo.HeaderText = "MImportVoucherNo"
        Me.MImportVoucherNo.MinimumWidth = 6
        Me.MImportVoucherNo.Name = "MImportVoucherNo"
        Me.MImportVoucherNo.Visible = False
        Me.MImportVoucherNo.Width = 125
        '
        'MImportVoucherReference
        '
        Me.MImportVoucherReference.DataPropertyName = "MImportVoucherReference"
        Me.MImportVoucherReference.HeaderText = "MImportVoucherReference"
        Me.MImportVoucherReference.MinimumWidth = 6
        Me.MImportVoucherReference.Name = "MImportVoucherReference"
        Me.MImportVoucherReference.Visible = False
        Me.MImportVoucherReference.Width = 125
        '
        'MImportVoucherDate
        '
        Me.MImportVoucherDate.DataPropertyName = "MImportVoucherDate"
        Me.MImportVoucherDate.HeaderText = "MImportVoucherDate"
        Me.MImportVoucherDate.MinimumWidth = 6
        Me.MImportVoucherDate.Name = "MImportVoucherDate"
        Me.MImportVoucherDate.Visible = False
        Me.MImportVoucherDate.Width = 125
        '
        'MStkLocation
        '
        Me.MStkLocation.DataPropertyName = "MStkLocation"
        Me.MStkLocation.HeaderText = "Stock Location"
        Me.MStkLocation.MinimumWidth = 6
        Me.MStkLocation.Name = "MStkLocation"
        Me.MStkLocation.ReadOnly = True
        Me.MStkLocation.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MStkLocation.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.MStkLocation.Width = 125
        '
        'MProjectRef
        '
        Me.MProjectRef.DataPropertyName = "MProjectRef"
        Me.MProjectRef.HeaderText = "MProjectRef"
        Me.MProjectRef.MinimumWidth = 6
        Me.MProjectRef.Name = "MProjectRef"
        Me.MProjectRef.Visible = False
        Me.MProjectRef.Width = 125
        '
        'MArea
        '
        Me.MArea.DataPropertyName = "MArea"
        Me.MArea.HeaderText = "MArea"
        Me.MArea.MinimumWidth = 6
        Me.MArea.Name = "MArea"
        Me.MArea.Visible = False
        Me.MArea.Width = 125
        '
        'MTotalCost
        '
        Me.MTotalCost.DataPropertyName = "MTotalCost"
        Me.MTotalCost.HeaderText = "MTotalCost"
        Me.MTotalCost.MinimumWidth = 6
        Me.MTotalCost.Name = "MTotalCost"
        Me.MTotalCost.Visible = False
        Me.MTotalCost.Width = 125
        '
        'MTAXCatShortNo
        '
        Me.MTAXCatShortNo.DataPropertyName = "MTAXCatShortNo"
        Me.MTAXCatShortNo.HeaderText = "MTAXCatShortNo"
        Me.MTAXCatShortNo.MinimumWidth = 6
        Me.MTAXCatShortNo.Name = "MTAXCatShortNo"
        Me.MTAXCatShortNo.Visible = False
        Me.MTAXCatShortNo.Width = 125
        '
        'MRateExtraAddDivided
        '
        Me.MRateExtraAddDivided.DataPropertyName = "MRateExtraAddDivided"
        DataGridViewCellStyle15930.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MRateExtraAddDivided.DefaultCellStyle = DataGridViewCellStyle15930
        Me.MRateExtraAddDivided.HeaderText = "ExtraAcc Divided"
        Me.MRateExtraAddDivided.MinimumWidth = 6
        Me.MRateExtraAddDivided.Name = "MRateExtraAddDivided"
        Me.MRateExtraAddDivided.ReadOnly = True
        Me.MRateExtraAddDivided.Visible = False
        Me.MRateExtraAddDivided.Width = 125
        '
        'MTotalLandingCost
        '
        Me.MTotalLandingCost.DataPropertyName = "MTotalLandingCost"
        DataGridViewCellStyle15931.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.MTotalLandingCost.DefaultCellStyle = DataGridViewCellStyle15931
        Me.MTotalLandingCost.HeaderText = "Total Incl Landing Cost"
        Me.MTotalLandingCost.MinimumWidth = 6
        Me.MTotalLandingCost.Name = "MTotalLandingCost"
        Me.MTotalLandingCost.ReadOnly = True
        Me.MTotalLandingCost.Visible = False
        Me.MTotalLandingCost.Width = 125
        '
        'MLandingCostPerUnit
        '
        Me.MLandingCostPerUnit.DataPropertyName = "MLandingCostPerUnit"
        DataGridViewCellStyle15932.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MLandingCostPerUnit.DefaultCellStyle = DataGridViewCellStyle15932
        Me.MLandingCostPerUnit.HeaderText = "Landing Cost Per Unit"
        Me.MLandingCostPerUnit.MinimumWidth = 6
        Me.MLandingCostPerUnit.Name = "MLandingCostPerUnit"
        Me.MLandingCostPerUnit.ReadOnly = True
        Me.MLandingCostPerUnit.Visible = False
        Me.MLandingCostPerUnit.Width = 125
        '
        'MPartyState
        '
        Me.MPartyState.DataPropertyName = "MPartyState"
        Me.MPartyState.HeaderText = "MPartyState"
        Me.MPartyState.MinimumWidth = 6
        Me.MPartyState.Name = "MPartyState"
        Me.MPartyState.Visible = False
        Me.MPartyState.Width = 125
        '
        'MPartyStateCode
        '
        Me.MPartyStateCode.DataPropertyName = "MPartyStateCode"
        Me.MPartyStateCode.HeaderText = "MPartyStateCode"
        Me.MPartyStateCode.MinimumWidth = 6
        Me.MPartyStateCode.Name = "MPartyStateCode"
        Me.MPartyStateCode.Visible = False
        Me.MPartyStateCode.Width = 125
        '
        'MGSTTransactonType
        '
        Me.MGSTTransactonType.DataPropertyName = "MGSTTransactonType"
        Me.MGSTTransactonType.HeaderText = "MGSTTransactonType"
        Me.MGSTTransactonType.MinimumWidth = 6
        Me.MGSTTransactonType.Name = "MGSTTransactonType"
        Me.MGSTTransactonType.Visible = False
        Me.MGSTTransactonType.Width = 125
        '
        'MGSTBusinessType
        '
        Me.MGSTBusinessType.DataPropertyName = "MGSTBusinessType"
        Me.MGSTBusinessType.HeaderText = "MGSTBusinessType"
        Me.MGSTBusinessType.MinimumWidth = 6
        Me.MGSTBusinessType.Name = "MGSTBusinessType"
        Me.MGSTBusinessType.Visible = False
        Me.MGSTBusinessType.Width = 125
        '
        'MConvCurrencyNM
        '
        Me.MConvCurrencyNM.DataPropertyName = "MConvCurrencyNM"
        DataGridViewCellStyle15933.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.MConvCurrencyNM.DefaultCellStyle = DataGridViewCellStyle15933
        Me.MConvCurrencyNM.HeaderText = "Currency"
        Me.MConvCurrencyNM.Name = "MConvCurrencyNM"
        Me.MConvCurrencyNM.ReadOnly = True
        Me.MConvCurrencyNM.Visible = False
        '
        'MConvCurrencyRate
        '
        Me.MConvCurrencyRate.DataPropertyName = "MConvCurrencyRate"
        DataGridViewCellStyle15934.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MConvCurrencyRate.DefaultCellStyle = DataGridViewCellStyle15934
        Me.MConvCurrencyRate.HeaderText = "CurrencyRate"
        Me.MConvCurrencyRate.Name = "MConvCurrencyRate"
        Me.MConvCurrencyRate.ReadOnly = True
        Me.MConvCurrencyRate.Visible = False
        '
        'MConvItemRate
        '
        Me.MConvItemRate.DataPropertyName = "MConvItemRate"
        DataGridViewCellStyle15935.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15935.Format = "N2"
        Me.MConvItemRate.DefaultCellStyle = DataGridViewCellStyle15935
        Me.MConvItemRate.HeaderText = "Rate"
        Me.MConvItemRate.Name = "MConvItemRate"
        Me.MConvItemRate.ReadOnly = True
        Me.MConvItemRate.Visible = False
        '
        'MConvPriceTotal
        '
        Me.MConvPriceTotal.DataPropertyName = "MConvPriceTotal"
        DataGridViewCellStyle15936.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15936.Format = "N2"
        Me.MConvPriceTotal.DefaultCellStyle = DataGridViewCellStyle15936
        Me.MConvPriceTotal.HeaderText = "Price"
        Me.MConvPriceTotal.Name = "MConvPriceTotal"
        Me.MConvPriceTotal.ReadOnly = True
        Me.MConvPriceTotal.Visible = False
        '
        'MConvDiscTotal
        '
        Me.MConvDiscTotal.DataPropertyName = "MConvDiscTotal"
        DataGridViewCellStyle15937.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15937.Format = "N2"
        Me.MConvDiscTotal.DefaultCellStyle = DataGridViewCellStyle15937
        Me.MConvDiscTotal.HeaderText = "Discount"
        Me.MConvDiscTotal.Name = "MConvDiscTotal"
        Me.MConvDiscTotal.ReadOnly = True
        Me.MConvDiscTotal.Visible = False
        '
        'MConvNetPrice
        '
        Me.MConvNetPrice.DataPropertyName = "MConvNetPrice"
        DataGridViewCellStyle15938.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15938.Format = "N2"
        Me.MConvNetPrice.DefaultCellStyle = DataGridViewCellStyle15938
        Me.MConvNetPrice.HeaderText = "NetPrice"
        Me.MConvNetPrice.Name = "MConvNetPrice"
        Me.MConvNetPrice.ReadOnly = True
        Me.MConvNetPrice.Visible = False
        '
        'MConvTaxTotal
        '
        Me.MConvTaxTotal.DataPropertyName = "MConvTaxTotal"
        DataGridViewCellStyle15939.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15939.Format = "N2"
        Me.MConvTaxTotal.DefaultCellStyle = DataGridViewCellStyle15939
        Me.MConvTaxTotal.HeaderText = "Tax"
        Me.MConvTaxTotal.Name = "MConvTaxTotal"
        Me.MConvTaxTotal.ReadOnly = True
        Me.MConvTaxTotal.Visible = False
        '
        'MConvNetTotal
        '
        Me.MConvNetTotal.DataPropertyName = "MConvNetTotal"
        DataGridViewCellStyle15940.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15940.Format = "N2"
        Me.MConvNetTotal.DefaultCellStyle = DataGridViewCellStyle15940
        Me.MConvNetTotal.HeaderText = "NetTotal"
        Me.MConvNetTotal.Name = "MConvNetTotal"
        Me.MConvNetTotal.ReadOnly = True
        Me.MConvNetTotal.Visible = False
        '
        'MUpdRetaiPricePer
        '
        Me.MUpdRetaiPricePer.DataPropertyName = "MUpdRetaiPricePer"
        DataGridViewCellStyle15941.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MUpdRetaiPricePer.DefaultCellStyle = DataGridViewCellStyle15941
        Me.MUpdRetaiPricePer.HeaderText = "Retail %"
        Me.MUpdRetaiPricePer.Name = "MUpdRetaiPricePer"
        '
        'MUpdRetaiPriceAmt
        '
        Me.MUpdRetaiPriceAmt.DataPropertyName = "MUpdRetaiPriceAmt"
        DataGridViewCellStyle15942.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MUpdRetaiPriceAmt.DefaultCellStyle = DataGridViewCellStyle15942
        Me.MUpdRetaiPriceAmt.HeaderText = "Retail Amt"
        Me.MUpdRetaiPriceAmt.Name = "MUpdRetaiPriceAmt"
        '
        'MUpdWholesalePricePer
        '
        Me.MUpdWholesalePricePer.DataPropertyName = "MUpdWholesalePricePer"
        DataGridViewCellStyle15943.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MUpdWholesalePricePer.DefaultCellStyle = DataGridViewCellStyle15943
        Me.MUpdWholesalePricePer.HeaderText = "WholeSale %"
        Me.MUpdWholesalePricePer.Name = "MUpdWholesalePricePer"
        '
        'MUpdWholesalePriceAmt
        '
        Me.MUpdWholesalePriceAmt.DataPropertyName = "MUpdWholesalePriceAmt"
        DataGridViewCellStyle15944.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MUpdWholesalePriceAmt.DefaultCellStyle = DataGridViewCellStyle15944
        Me.MUpdWholesalePriceAmt.HeaderText = "Wholesale Amt"
        Me.MUpdWholesalePriceAmt.Name = "MUpdWholesalePriceAmt"
        '
        'MUpdMRPPer
        '
        Me.MUpdMRPPer.DataPropertyName = "MUpdMRPPer"
        DataGridViewCellStyle15945.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MUpdMRPPer.DefaultCellStyle = DataGridViewCellStyle15945
        Me.MUpdMRPPer.HeaderText = "MRP %"
        Me.MUpdMRPPer.Name = "MUpdMRPPer"
        '
        'MUpdMRPAmt
        '
        Me.MUpdMRPAmt.DataPropertyName = "MUpdMRPAmt"
        DataGridViewCellStyle15946.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MUpdMRPAmt.DefaultCellStyle = DataGridViewCellStyle15946
        Me.MUpdMRPAmt.HeaderText = "MRP Amt"
        Me.MUpdMRPAmt.Name = "MUpdMRPAmt"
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
        Me.MNonTaxableValue.ReadOnly = True
        Me.MNonTaxableValue.Visible = False
        '
        'MOrderType
        '
        Me.MOrderType.DataPropertyName = "MOrderType"
        Me.MOrderType.HeaderText = "MOrderType"
        Me.MOrderType.Name = "MOrderType"
        Me.MOrderType.Visible = False
        '
        'DataGridViewTextBoxColumn474
        '
        Me.DataGridViewTextBoxColumn474.DataPropertyName = "MSOrderRef"
        Me.DataGridViewTextBoxColumn474.HeaderText = "MSOrderRef"
        Me.DataGridViewTextBoxColumn474.Name = "DataGridViewTextBoxColumn474"
        Me.DataGridViewTextBoxColumn474.Visible = False
        '
        'MProfitPer
        '
        Me.MProfitPer.DataPropertyName = "MProfitPer"
        Me.MProfitPer.HeaderText = "MProfitPer"
        Me.MProfitPer.Name = "MProfitPer"
        Me.MProfitPer.ReadOnly = True
        Me.MProfitPer.Visible = False
        '
        'MFreeQty
        '
        Me.MFreeQty.DataPropertyName = "MFreeQty"
        DataGridViewCellStyle15947.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15947.Format = "n2"
        Me.MFreeQty.DefaultCellStyle = DataGridViewCellStyle15947
        Me.MFreeQty.HeaderText = "Free Qty"
        Me.MFreeQty.Name = "MFreeQty"
        Me.MFreeQty.Width = 80
        '
        'MFreeAmt
        '
        Me.MFreeAmt.DataPropertyName = "MFreeAmt"
        DataGridViewCellStyle15948.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15948.Format = "n2"
        Me.MFreeAmt.DefaultCellStyle = DataGridViewCellStyle15948
        Me.MFreeAmt.HeaderText = "Free Amt"
        Me.MFreeAmt.Name = "MFreeAmt"
        Me.MFreeAmt.ReadOnly = True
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
        DataGridViewCellStyle15949.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15949.Format = "n2"
        Me.MCountedQty.DefaultCellStyle = DataGridViewCellStyle15949
        Me.MCountedQty.HeaderText = "Counted Qty"
        Me.MCountedQty.Name = "MCountedQty"
        Me.MCountedQty.Visible = False
        '
        'MNetCosting
        '
        Me.MNetCosting.DataPropertyName = "MNetCosting"
        Me.MNetCosting.HeaderText = "MNetCosting"
        Me.MNetCosting.Name = "MNetCosting"
        Me.MNetCosting.ReadOnly = True
        Me.MNetCosting.Visible = False
        '
        'MCoxtPlusTax
        '
        Me.MCoxtPlusTax.DataPropertyName = "MCoxtPlusTax"
        DataGridViewCellStyle15950.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15950.Format = "N2"
        Me.MCoxtPlusTax.DefaultCellStyle = DataGridViewCellStyle15950
        Me.MCoxtPlusTax.HeaderText = "Cos+Tax"
        Me.MCoxtPlusTax.Name = "MCoxtPlusTax"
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
        Me.MPrint.FalseValue = "No"
        Me.MPrint.HeaderText = "Print"
        Me.MPrint.Name = "MPrint"
        Me.MPrint.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MPrint.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.MPrint.TrueValue = "Yes"
        Me.MPrint.Width = 50
        '
        'MKOTPass
        '
        Me.MKOTPass.DataPropertyName = "MKOTPass"
        Me.MKOTPass.FalseValue = "No"
        Me.MKOTPass.HeaderText = "KOT"
        Me.MKOTPass.Name = "MKOTPass"
        Me.MKOTPass.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MKOTPass.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.MKOTPass.TrueValue = "Yes"
        Me.MKOTPass.Width = 50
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
        DataGridViewCellStyle15951.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15951.Format = "N3"
        Me.MLastCost.DefaultCellStyle = DataGridViewCellStyle15951
        Me.MLastCost.HeaderText = "LastCost"
        Me.MLastCost.Name = "MLastCost"
        Me.MLastCost.ReadOnly = True
        Me.MLastCost.Width = 60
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
        DataGridViewCellStyle15952.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15952.Format = "N3"
        Me.MAverageCost.DefaultCellStyle = DataGridViewCellStyle15952
        Me.MAverageCost.HeaderText = "AvgCost"
        Me.MAverageCost.Name = "MAverageCost"
        Me.MAverageCost.ReadOnly = True
        Me.MAverageCost.Width = 60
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
        DataGridViewCellStyle15953.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15953.Format = "N3"
        Me.MlandingCost.DefaultCellStyle = DataGridViewCellStyle15953
        Me.MlandingCost.HeaderText = "LandingCost"
        Me.MlandingCost.Name = "MlandingCost"
        Me.MlandingCost.ReadOnly = True
        Me.MlandingCost.Width = 60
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
        Me.MImageURL.HeaderText = "Picture URL"
        Me.MImageURL.Name = "MImageURL"
        Me.MImageURL.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MImageURL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'MImage
        '
        Me.MImage.DataPropertyName = "MImage"
        Me.MImage.HeaderText = "Picture"
        Me.MImage.Name = "MImage"
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'FillByMBranchMVoucherNameMInvNoToolStrip
        '
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MBranchToolStripLabel, Me.MBranchToolStripTextBox, Me.MVoucherNameToolStripLabel, Me.MVoucherNameToolStripTextBox, Me.MInvNoToolStripLabel, Me.MInvNoToolStripTextBox, Me.FillByMBranchMVoucherNameMInvNoToolStripButton})
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.Name = "FillByMBranchMVoucherNameMInvNoToolStrip"
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.Size = New System.Drawing.Size(1137, 25)
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.TabIndex = 15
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
        Me.FillByMBranchMVoucherNameMInvNoToolStripButton.Size = New System.Drawing.Size(216, 22)
        Me.FillByMBranchMVoucherNameMInvNoToolStripButton.Text = "FillByMBranchMVoucherNameMInvNo"
        '
        'FillByMSBranchMSVoucherNameMSInvNoToolStrip
        '
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel, Me.MSBranchToolStripTextBox, Me.MSVoucherNameToolStripLabel, Me.MSVoucherNameToolStripTextBox, Me.MSInvNoToolStripLabel, Me.MSInvNoToolStripTextBox, Me.FillByMSBranchMSVoucherNameMSInvNoToolStripButton})
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStrip.Name = "FillByMSBranchMSVoucherNameMSInvNoToolStrip"
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStrip.Size = New System.Drawing.Size(1137, 25)
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStrip.TabIndex = 17
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStrip.Text = "FillByMSBranchMSVoucherNameMSInvNoToolStrip"
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStrip.Visible = False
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
        'MSVoucherNameToolStripLabel
        '
        Me.MSVoucherNameToolStripLabel.Name = "MSVoucherNameToolStripLabel"
        Me.MSVoucherNameToolStripLabel.Size = New System.Drawing.Size(102, 22)
        Me.MSVoucherNameToolStripLabel.Text = "MSVoucherName:"
        '
        'MSVoucherNameToolStripTextBox
        '
        Me.MSVoucherNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherNameToolStripTextBox.Name = "MSVoucherNameToolStripTextBox"
        Me.MSVoucherNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSInvNoToolStripLabel
        '
        Me.MSInvNoToolStripLabel.Name = "MSInvNoToolStripLabel"
        Me.MSInvNoToolStripLabel.Size = New System.Drawing.Size(59, 22)
        Me.MSInvNoToolStripLabel.Text = "MSInvNo:"
        '
        'MSInvNoToolStripTextBox
        '
        Me.MSInvNoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSInvNoToolStripTextBox.Name = "MSInvNoToolStripTextBox"
        Me.MSInvNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMSBranchMSVoucherNameMSInvNoToolStripButton
        '
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStripButton.Name = "FillByMSBranchMSVoucherNameMSInvNoToolStripButton"
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStripButton.Size = New System.Drawing.Size(234, 22)
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStripButton.Text = "FillByMSBranchMSVoucherNameMSInvNo"
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn257, Me.DataGridViewTextBoxColumn258, Me.DataGridViewTextBoxColumn259, Me.DataGridViewTextBoxColumn260, Me.DataGridViewTextBoxColumn261, Me.DataGridViewTextBoxColumn262, Me.DataGridViewTextBoxColumn263, Me.DataGridViewTextBoxColumn264, Me.DataGridViewTextBoxColumn265, Me.DataGridViewTextBoxColumn266, Me.DataGridViewTextBoxColumn267, Me.DataGridViewTextBoxColumn268, Me.DataGridViewTextBoxColumn269, Me.DataGridViewTextBoxColumn270, Me.DataGridViewTextBoxColumn271, Me.DataGridViewTextBoxColumn272, Me.DataGridViewTextBoxColumn273, Me.DataGridViewTextBoxColumn274, Me.DataGridViewTextBoxColumn275, Me.DataGridViewTextBoxColumn276, Me.DataGridViewTextBoxColumn277, Me.DataGridViewTextBoxColumn278, Me.DataGridViewTextBoxColumn279, Me.DataGridViewTextBoxColumn280, Me.DataGridViewTextBoxColumn281, Me.DataGridViewTextBoxColumn282, Me.DataGridViewTextBoxColumn283, Me.DataGridViewTextBoxColumn284, Me.DataGridViewTextBoxColumn285, Me.DataGridViewTextBoxColumn286, Me.DataGridViewTextBoxColumn287, Me.DataGridViewTextBoxColumn288, Me.DataGridViewTextBoxColumn289, Me.DataGridViewTextBoxColumn290, Me.DataGridViewTextBoxColumn291, Me.DataGridViewTextBoxColumn292, Me.DataGridViewTextBoxColumn293, Me.DataGridViewTextBoxColumn294, Me.DataGridViewTextBoxColumn295, Me.DataGridViewTextBoxColumn296, Me.DataGridViewTextBoxColumn297, Me.DataGridViewTextBoxColumn298, Me.DataGridViewTextBoxColumn299, Me.DataGridViewTextBoxColumn300, Me.DataGridViewTextBoxColumn301, Me.DataGridViewTextBoxColumn302, Me.DataGridViewTextBoxColumn303, Me.MSProjectRef, Me.MSArea, Me.MSTAXCatShortNo, Me.MSPartyState, Me.MSPartyStateCode, Me.MSGSTTransactonType, Me.MSGSTBusinessType, Me.MSConvCurrencyNM, Me.MSConvCurrencyRate, Me.MSConvPriceTotal, Me.MSConvDiscTotal, Me.MSConvNetPriceTotal, Me.MSConvTaxTotal, Me.MSConvNetTotal, Me.MSConvInwords, Me.MSRef1, Me.MSRef2, Me.MSRef3, Me.MSRef4, Me.MSRef5, Me.MSRef6, Me.MSRef7, Me.MSRef8, Me.MSRef9, Me.MSRef10, Me.MSNonTaxableValue, Me.MSPartyMob, Me.MSPartyAddress, Me.MSOrderType, Me.MSOrderRef, Me.MSProfitPer, Me.MSShift, Me.MSFreeQty, Me.MSFreeAmt, Me.MSOrderID, Me.MSTaxCalculationMode, Me.MSCustomsDate, Me.MSCustomsDocNo, Me.MSCustomsCurrency, Me.MSCustomsBillAmt, Me.MSCustomsCIFValue, Me.MSCustomsDuty, Me.MSCustomsTaxable, Me.MSCustomsVAT, Me.MSCustomsOtherCharges, Me.MSCustomsDefinite, Me.MSCustomsMOP})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(835, 392)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        Me.TransactionSingleTBLDataGridView.ReadOnly = True
        Me.TransactionSingleTBLDataGridView.RowHeadersWidth = 51
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(239, 166)
        Me.TransactionSingleTBLDataGridView.TabIndex = 18
        '
        'DataGridViewTextBoxColumn257
        '
        Me.DataGridViewTextBoxColumn257.DataPropertyName = "MSID"
        Me.DataGridViewTextBoxColumn257.HeaderText = "MSID"
        Me.DataGridViewTextBoxColumn257.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn257.Name = "DataGridViewTextBoxColumn257"
        Me.DataGridViewTextBoxColumn257.ReadOnly = True
        Me.DataGridViewTextBoxColumn257.Width = 125
        '
        'DataGridViewTextBoxColumn258
        '
        Me.DataGridViewTextBoxColumn258.DataPropertyName = "MSVoucherName"
        Me.DataGridViewTextBoxColumn258.HeaderText = "MSVoucherName"
        Me.DataGridViewTextBoxColumn258.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn258.Name = "DataGridViewTextBoxColumn258"
        Me.DataGridViewTextBoxColumn258.ReadOnly = True
        Me.DataGridViewTextBoxColumn258.Width = 125
        '
        'DataGridViewTextBoxColumn259
        '
        Me.DataGridViewTextBoxColumn259.DataPropertyName = "MSVoucherType"
        Me.DataGridViewTextBoxColumn259.HeaderText = "MSVoucherType"
        Me.DataGridViewTextBoxColumn259.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn259.Name = "DataGridViewTextBoxColumn259"
        Me.DataGridViewTextBoxColumn259.ReadOnly = True
        Me.DataGridViewTextBoxColumn259.Width = 125
        '
        'DataGridViewTextBoxColumn260
        '
        Me.DataGridViewTextBoxColumn260.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn260.HeaderText = "MSInvNo"
        Me.DataGridViewTextBoxColumn260.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn260.Name = "DataGridViewTextBoxColumn260"
        Me.DataGridViewTextBoxColumn260.ReadOnly = True
        Me.DataGridViewTextBoxColumn260.Width = 125
        '
        'DataGridViewTextBoxColumn261
        '
        Me.DataGridViewTextBoxColumn261.DataPropertyName = "MSParyt"
        Me.DataGridViewTextBoxColumn261.HeaderText = "MSParyt"
        Me.DataGridViewTextBoxColumn261.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn261.Name = "DataGridViewTextBoxColumn261"
        Me.DataGridViewTextBoxColumn261.ReadOnly = True
        Me.DataGridViewTextBoxColumn261.Width = 125
        '
        'DataGridViewTextBoxColumn262
        '
        Me.DataGridViewTextBoxColumn262.DataPropertyName = "MSTaxNo"
        Me.DataGridViewTextBoxColumn262.HeaderText = "MSTaxNo"
        Me.DataGridViewTextBoxColumn262.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn262.Name = "DataGridViewTextBoxColumn262"
        Me.DataGridViewTextBoxColumn262.ReadOnly = True
        Me.DataGridViewTextBoxColumn262.Width = 125
        '
        'DataGridViewTextBoxColumn263
        '
        Me.DataGridViewTextBoxColumn263.DataPropertyName = "MSReference"
        Me.DataGridViewTextBoxColumn263.HeaderText = "MSReference"
        Me.DataGridViewTextBoxColumn263.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn263.Name = "DataGridViewTextBoxColumn263"
        Me.DataGridViewTextBoxColumn263.ReadOnly = True
        Me.DataGridViewTextBoxColumn263.Width = 125
        '
        'DataGridViewTextBoxColumn264
        '
        Me.DataGridViewTextBoxColumn264.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn264.HeaderText = "MSDate"
        Me.DataGridViewTextBoxColumn264.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn264.Name = "DataGridViewTextBoxColumn264"
        Me.DataGridViewTextBoxColumn264.ReadOnly = True
        Me.DataGridViewTextBoxColumn264.Width = 125
        '
        'DataGridViewTextBoxColumn265
        '
        Me.DataGridViewTextBoxColumn265.DataPropertyName = "MSTime"
        Me.DataGridViewTextBoxColumn265.HeaderText = "MSTime"
        Me.DataGridViewTextBoxColumn265.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn265.Name = "DataGridViewTextBoxColumn265"
        Me.DataGridViewTextBoxColumn265.ReadOnly = True
        Me.DataGridViewTextBoxColumn265.Width = 125
        '
        'DataGridViewTextBoxColumn266
        '
        Me.DataGridViewTextBoxColumn266.DataPropertyName = "MSPriceList"
        Me.DataGridViewTextBoxColumn266.HeaderText = "MSPriceList"
        Me.DataGridViewTextBoxColumn266.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn266.Name = "DataGridViewTextBoxColumn266"
        Me.DataGridViewTextBoxColumn266.ReadOnly = True
        Me.DataGridViewTextBoxColumn266.Width = 125
        '
        'DataGridViewTextBoxColumn267
        '
        Me.DataGridViewTextBoxColumn267.DataPropertyName = "MSEmployee"
        Me.DataGridViewTextBoxColumn267.HeaderText = "MSEmployee"
        Me.DataGridViewTextBoxColumn267.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn267.Name = "DataGridViewTextBoxColumn267"
        Me.DataGridViewTextBoxColumn267.ReadOnly = True
        Me.DataGridViewTextBoxColumn267.Width = 125
        '
        'DataGridViewTextBoxColumn268
        '
        Me.DataGridViewTextBoxColumn268.DataPropertyName = "MSUser"
        Me.DataGridViewTextBoxColumn268.HeaderText = "MSUser"
        Me.DataGridViewTextBoxColumn268.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn268.Name = "DataGridViewTextBoxColumn268"
        Me.DataGridViewTextBoxColumn268.ReadOnly = True
        Me.DataGridViewTextBoxColumn268.Width = 125
        '
        'DataGridViewTextBoxColumn269
        '
        Me.DataGridViewTextBoxColumn269.DataPropertyName = "MSBranch"
        Me.DataGridViewTextBoxColumn269.HeaderText = "MSBranch"
        Me.DataGridViewTextBoxColumn269.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn269.Name = "DataGridViewTextBoxColumn269"
        Me.DataGridViewTextBoxColumn269.ReadOnly = True
        Me.DataGridViewTextBoxColumn269.Width = 125
        '
        'DataGridViewTextBoxColumn270
        '
        Me.DataGridViewTextBoxColumn270.DataPropertyName = "MSTotalQty"
        Me.DataGridViewTextBoxColumn270.HeaderText = "MSTotalQty"
        Me.DataGridViewTextBoxColumn270.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn270.Name = "DataGridViewTextBoxColumn270"
        Me.DataGridViewTextBoxColumn270.ReadOnly = True
        Me.DataGridViewTextBoxColumn270.Width = 125
        '
        'DataGridViewTextBoxColumn271
        '
        Me.DataGridViewTextBoxColumn271.DataPropertyName = "MSSgstTotal"
        Me.DataGridViewTextBoxColumn271.HeaderText = "MSSgstTotal"
        Me.DataGridViewTextBoxColumn271.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn271.Name = "DataGridViewTextBoxColumn271"
        Me.DataGridViewTextBoxColumn271.ReadOnly = True
        Me.DataGridViewTextBoxColumn271.Width = 125
        '
        'DataGridViewTextBoxColumn272
        '
        Me.DataGridViewTextBoxColumn272.DataPropertyName = "MSCgstTotal"
        Me.DataGridViewTextBoxColumn272.HeaderText = "MSCgstTotal"
        Me.DataGridViewTextBoxColumn272.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn272.Name = "DataGridViewTextBoxColumn272"
        Me.DataGridViewTextBoxColumn272.ReadOnly = True
        Me.DataGridViewTextBoxColumn272.Width = 125
        '
        'DataGridViewTextBoxColumn273
        '
        Me.DataGridViewTextBoxColumn273.DataPropertyName = "MSIgstTotal"
        Me.DataGridViewTextBoxColumn273.HeaderText = "MSIgstTotal"
        Me.DataGridViewTextBoxColumn273.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn273.Name = "DataGridViewTextBoxColumn273"
        Me.DataGridViewTextBoxColumn273.ReadOnly = True
        Me.DataGridViewTextBoxColumn273.Width = 125
        '
        'DataGridViewTextBoxColumn274
        '
        Me.DataGridViewTextBoxColumn274.DataPropertyName = "MSCessTotal"
        Me.DataGridViewTextBoxColumn274.HeaderText = "MSCessTotal"
        Me.DataGridViewTextBoxColumn274.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn274.Name = "DataGridViewTextBoxColumn274"
        Me.DataGridViewTextBoxColumn274.ReadOnly = True
        Me.DataGridViewTextBoxColumn274.Width = 125
        '
        'DataGridViewTextBoxColumn275
        '
        Me.DataGridViewTextBoxColumn275.DataPropertyName = "MSGrandTotal"
        Me.DataGridViewTextBoxColumn275.HeaderText = "MSGrandTotal"
        Me.DataGridViewTextBoxColumn275.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn275.Name = "DataGridViewTextBoxColumn275"
        Me.DataGridViewTextBoxColumn275.ReadOnly = True
        Me.DataGridViewTextBoxColumn275.Width = 125
        '
        'DataGridViewTextBoxColumn276
        '
        Me.DataGridViewTextBoxColumn276.DataPropertyName = "MSDiscountTotal"
        Me.DataGridViewTextBoxColumn276.HeaderText = "MSDiscountTotal"
        Me.DataGridViewTextBoxColumn276.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn276.Name = "DataGridViewTextBoxColumn276"
        Me.DataGridViewTextBoxColumn276.ReadOnly = True
        Me.DataGridViewTextBoxColumn276.Width = 125
        '
        'DataGridViewTextBoxColumn277
        '
        Me.DataGridViewTextBoxColumn277.DataPropertyName = "MSTaxableAmtTotal"
        Me.DataGridViewTextBoxColumn277.HeaderText = "MSTaxableAmtTotal"
        Me.DataGridViewTextBoxColumn277.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn277.Name = "DataGridViewTextBoxColumn277"
        Me.DataGridViewTextBoxColumn277.ReadOnly = True
        Me.DataGridViewTextBoxColumn277.Width = 125
        '
        'DataGridViewTextBoxColumn278
        '
        Me.DataGridViewTextBoxColumn278.DataPropertyName = "MSTaxTotal"
        Me.DataGridViewTextBoxColumn278.HeaderText = "MSTaxTotal"
        Me.DataGridViewTextBoxColumn278.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn278.Name = "DataGridViewTextBoxColumn278"
        Me.DataGridViewTextBoxColumn278.ReadOnly = True
        Me.DataGridViewTextBoxColumn278.Width = 125
        '
        'DataGridViewTextBoxColumn279
        '
        Me.DataGridViewTextBoxColumn279.DataPropertyName = "MSNetTotal"
        Me.DataGridViewTextBoxColumn279.HeaderText = "MSNetTotal"
        Me.DataGridViewTextBoxColumn279.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn279.Name = "DataGridViewTextBoxColumn279"
        Me.DataGridViewTextBoxColumn279.ReadOnly = True
        Me.DataGridViewTextBoxColumn279.Width = 125
        '
        'DataGridViewTextBoxColumn280
        '
        Me.DataGridViewTextBoxColumn280.DataPropertyName = "MSProfitTotal"
        Me.DataGridViewTextBoxColumn280.HeaderText = "MSProfitTotal"
        Me.DataGridViewTextBoxColumn280.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn280.Name = "DataGridViewTextBoxColumn280"
        Me.DataGridViewTextBoxColumn280.ReadOnly = True
        Me.DataGridViewTextBoxColumn280.Width = 125
        '
        'DataGridViewTextBoxColumn281
        '
        Me.DataGridViewTextBoxColumn281.DataPropertyName = "MSModeOfPayment"
        Me.DataGridViewTextBoxColumn281.HeaderText = "MSModeOfPayment"
        Me.DataGridViewTextBoxColumn281.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn281.Name = "DataGridViewTextBoxColumn281"
        Me.DataGridViewTextBoxColumn281.ReadOnly = True
        Me.DataGridViewTextBoxColumn281.Width = 125
        '
        'DataGridViewTextBoxColumn282
        '
        Me.DataGridViewTextBoxColumn282.DataPropertyName = "MSMOPCashAccount"
        Me.DataGridViewTextBoxColumn282.HeaderText = "MSMOPCashAccount"
        Me.DataGridViewTextBoxColumn282.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn282.Name = "DataGridViewTextBoxColumn282"
        Me.DataGridViewTextBoxColumn282.ReadOnly = True
        Me.DataGridViewTextBoxColumn282.Width = 125
        '
        'DataGridViewTextBoxColumn283
        '
        Me.DataGridViewTextBoxColumn283.DataPropertyName = "MSMOPCashAmt"
        Me.DataGridViewTextBoxColumn283.HeaderText = "MSMOPCashAmt"
        Me.DataGridViewTextBoxColumn283.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn283.Name = "DataGridViewTextBoxColumn283"
        Me.DataGridViewTextBoxColumn283.ReadOnly = True
        Me.DataGridViewTextBoxColumn283.Width = 125
        '
        'DataGridViewTextBoxColumn284
        '
        Me.DataGridViewTextBoxColumn284.DataPropertyName = "MSMOPBankAccount"
        Me.DataGridViewTextBoxColumn284.HeaderText = "MSMOPBankAccount"
        Me.DataGridViewTextBoxColumn284.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn284.Name = "DataGridViewTextBoxColumn284"
        Me.DataGridViewTextBoxColumn284.ReadOnly = True
        Me.DataGridViewTextBoxColumn284.Width = 125
        '
        'DataGridViewTextBoxColumn285
        '
        Me.DataGridViewTextBoxColumn285.DataPropertyName = "MSMOPBankAmt"
        Me.DataGridViewTextBoxColumn285.HeaderText = "MSMOPBankAmt"
        Me.DataGridViewTextBoxColumn285.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn285.Name = "DataGridViewTextBoxColumn285"
        Me.DataGridViewTextBoxColumn285.ReadOnly = True
        Me.DataGridViewTextBoxColumn285.Width = 125
        '
        'DataGridViewTextBoxColumn286
        '
        Me.DataGridViewTextBoxColumn286.DataPropertyName = "MSMOPCreditAccount"
        Me.DataGridViewTextBoxColumn286.HeaderText = "MSMOPCreditAccount"
        Me.DataGridViewTextBoxColumn286.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn286.Name = "DataGridViewTextBoxColumn286"
        Me.DataGridViewTextBoxColumn286.ReadOnly = True
        Me.DataGridViewTextBoxColumn286.Width = 125
        '
        'DataGridViewTextBoxColumn287
        '
        Me.DataGridViewTextBoxColumn287.DataPropertyName = "MSMOPCreditAmt"
        Me.DataGridViewTextBoxColumn287.HeaderText = "MSMOPCreditAmt"
        Me.DataGridViewTextBoxColumn287.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn287.Name = "DataGridViewTextBoxColumn287"
        Me.DataGridViewTextBoxColumn287.ReadOnly = True
        Me.DataGridViewTextBoxColumn287.Width = 125
        '
        'DataGridViewTextBoxColumn288
        '
        Me.DataGridViewTextBoxColumn288.DataPropertyName = "MSExtraAccounts"
        Me.DataGridViewTextBoxColumn288.HeaderText = "MSExtraAccounts"
        Me.DataGridViewTextBoxColumn288.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn288.Name = "DataGridViewTextBoxColumn288"
        Me.DataGridViewTextBoxColumn288.ReadOnly = True
        Me.DataGridViewTextBoxColumn288.Width = 125
        '
        'DataGridViewTextBoxColumn289
        '
        Me.DataGridViewTextBoxColumn289.DataPropertyName = "MSExtraAccDetails"
        Me.DataGridViewTextBoxColumn289.HeaderText = "MSExtraAccDetails"
        Me.DataGridViewTextBoxColumn289.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn289.Name = "DataGridViewTextBoxColumn289"
        Me.DataGridViewTextBoxColumn289.ReadOnly = True
        Me.DataGridViewTextBoxColumn289.Width = 125
        '
        'DataGridViewTextBoxColumn290
        '
        Me.DataGridViewTextBoxColumn290.DataPropertyName = "MSNarration"
        Me.DataGridViewTextBoxColumn290.HeaderText = "MSNarration"
        Me.DataGridViewTextBoxColumn290.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn290.Name = "DataGridViewTextBoxColumn290"
        Me.DataGridViewTextBoxColumn290.ReadOnly = True
        Me.DataGridViewTextBoxColumn290.Width = 125
        '
        'DataGridViewTextBoxColumn291
        '
        Me.DataGridViewTextBoxColumn291.DataPropertyName = "MSImportingStatus"
        Me.DataGridViewTextBoxColumn291.HeaderText = "MSImportingStatus"
        Me.DataGridViewTextBoxColumn291.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn291.Name = "DataGridViewTextBoxColumn291"
        Me.DataGridViewTextBoxColumn291.ReadOnly = True
        Me.DataGridViewTextBoxColumn291.Width = 125
        '
        'DataGridViewTextBoxColumn292
        '
        Me.DataGridViewTextBoxColumn292.DataPropertyName = "MSAmtInwords"
        Me.DataGridViewTextBoxColumn292.HeaderText = "MSAmtInwords"
        Me.DataGridViewTextBoxColumn292.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn292.Name = "DataGridViewTextBoxColumn292"
        Me.DataGridViewTextBoxColumn292.ReadOnly = True
        Me.DataGridViewTextBoxColumn292.Width = 125
        '
        'DataGridViewTextBoxColumn293
        '
        Me.DataGridViewTextBoxColumn293.DataPropertyName = "MSCollectedAmt"
        Me.DataGridViewTextBoxColumn293.HeaderText = "MSCollectedAmt"
        Me.DataGridViewTextBoxColumn293.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn293.Name = "DataGridViewTextBoxColumn293"
        Me.DataGridViewTextBoxColumn293.ReadOnly = True
        Me.DataGridViewTextBoxColumn293.Width = 125
        '
        'DataGridViewTextBoxColumn294
        '
        Me.DataGridViewTextBoxColumn294.DataPropertyName = "MSBalanceAmt"
        Me.DataGridViewTextBoxColumn294.HeaderText = "MSBalanceAmt"
        Me.DataGridViewTextBoxColumn294.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn294.Name = "DataGridViewTextBoxColumn294"
        Me.DataGridViewTextBoxColumn294.ReadOnly = True
        Me.DataGridViewTextBoxColumn294.Width = 125
        '
        'DataGridViewTextBoxColumn295
        '
        Me.DataGridViewTextBoxColumn295.DataPropertyName = "MSExtraAccAmt"
        Me.DataGridViewTextBoxColumn295.HeaderText = "MSExtraAccAmt"
        Me.DataGridViewTextBoxColumn295.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn295.Name = "DataGridViewTextBoxColumn295"
        Me.DataGridViewTextBoxColumn295.ReadOnly = True
        Me.DataGridViewTextBoxColumn295.Width = 125
        '
        'DataGridViewTextBoxColumn296
        '
        Me.DataGridViewTextBoxColumn296.DataPropertyName = "MSNetMinExtraAcc"
        Me.DataGridViewTextBoxColumn296.HeaderText = "MSNetMinExtraAcc"
        Me.DataGridViewTextBoxColumn296.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn296.Name = "DataGridViewTextBoxColumn296"
        Me.DataGridViewTextBoxColumn296.ReadOnly = True
        Me.DataGridViewTextBoxColumn296.Width = 125
        '
        'DataGridViewTextBoxColumn297
        '
        Me.DataGridViewTextBoxColumn297.DataPropertyName = "MSDestinationBranch"
        Me.DataGridViewTextBoxColumn297.HeaderText = "MSDestinationBranch"
        Me.DataGridViewTextBoxColumn297.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn297.Name = "DataGridViewTextBoxColumn297"
        Me.DataGridViewTextBoxColumn297.ReadOnly = True
        Me.DataGridViewTextBoxColumn297.Width = 125
        '
        'DataGridViewTextBoxColumn298
        '
        Me.DataGridViewTextBoxColumn298.DataPropertyName = "MSTransactionBranch"
        Me.DataGridViewTextBoxColumn298.HeaderText = "MSTransactionBranch"
        Me.DataGridViewTextBoxColumn298.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn298.Name = "DataGridViewTextBoxColumn298"
        Me.DataGridViewTextBoxColumn298.ReadOnly = True
        Me.DataGridViewTextBoxColumn298.Width = 125
        '
        'DataGridViewTextBoxColumn299
        '
        Me.DataGridViewTextBoxColumn299.DataPropertyName = "MSProcessStatus"
        Me.DataGridViewTextBoxColumn299.HeaderText = "MSProcessStatus"
        Me.DataGridViewTextBoxColumn299.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn299.Name = "DataGridViewTextBoxColumn299"
        Me.DataGridViewTextBoxColumn299.ReadOnly = True
        Me.DataGridViewTextBoxColumn299.Width = 125
        '
        'DataGridViewTextBoxColumn300
        '
        Me.DataGridViewTextBoxColumn300.DataPropertyName = "MSStkLocation"
        Me.DataGridViewTextBoxColumn300.HeaderText = "MSStkLocation"
        Me.DataGridViewTextBoxColumn300.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn300.Name = "DataGridViewTextBoxColumn300"
        Me.DataGridViewTextBoxColumn300.ReadOnly = True
        Me.DataGridViewTextBoxColumn300.Width = 125
        '
        'DataGridViewTextBoxColumn301
        '
        Me.DataGridViewTextBoxColumn301.DataPropertyName = "MSStkDestLocation"
        Me.DataGridViewTextBoxColumn301.HeaderText = "MSStkDestLocation"
        Me.DataGridViewTextBoxColumn301.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn301.Name = "DataGridViewTextBoxColumn301"
        Me.DataGridViewTextBoxColumn301.ReadOnly = True
        Me.DataGridViewTextBoxColumn301.Width = 125
        '
        'DataGridViewTextBoxColumn302
        '
        Me.DataGridViewTextBoxColumn302.DataPropertyName = "MSRoud"
        Me.DataGridViewTextBoxColumn302.HeaderText = "MSRoud"
        Me.DataGridViewTextBoxColumn302.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn302.Name = "DataGridViewTextBoxColumn302"
        Me.DataGridViewTextBoxColumn302.ReadOnly = True
        Me.DataGridViewTextBoxColumn302.Width = 125
        '
        'DataGridViewTextBoxColumn303
        '
        Me.DataGridViewTextBoxColumn303.DataPropertyName = "MSRoudSymbol"
        Me.DataGridViewTextBoxColumn303.HeaderText = "MSRoudSymbol"
        Me.DataGridViewTextBoxColumn303.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn303.Name = "DataGridViewTextBoxColumn303"
        Me.DataGridViewTextBoxColumn303.ReadOnly = True
        Me.DataGridViewTextBoxColumn303.Width = 125
        '
        'MSProjectRef
        '
        Me.MSProjectRef.DataPropertyName = "MSProjectRef"
        Me.MSProjectRef.HeaderText = "MSProjectRef"
        Me.MSProjectRef.MinimumWidth = 6
        Me.MSProjectRef.Name = "MSProjectRef"
        Me.MSProjectRef.ReadOnly = True
        Me.MSProjectRef.Width = 125
        '
        'MSArea
        '
        Me.MSArea.DataPropertyName = "MSArea"
        Me.MSArea.HeaderText = "MSArea"
        Me.MSArea.MinimumWidth = 6
        Me.MSArea.Name = "MSArea"
        Me.MSArea.ReadOnly = True
        Me.MSArea.Width = 125
        '
        'MSTAXCatShortNo
        '
        Me.MSTAXCatShortNo.DataPropertyName = "MSTAXCatShortNo"
        Me.MSTAXCatShortNo.HeaderText = "MSTAXCatShortNo"
        Me.MSTAXCatShortNo.MinimumWidth = 6
        Me.MSTAXCatShortNo.Name = "MSTAXCatShortNo"
        Me.MSTAXCatShortNo.ReadOnly = True
        Me.MSTAXCatShortNo.Width = 125
        '
        'MSPartyState
        '
        Me.MSPartyState.DataPropertyName = "MSPartyState"
        Me.MSPartyState.HeaderText = "MSPartyState"
        Me.MSPartyState.MinimumWidth = 6
        Me.MSPartyState.Name = "MSPartyState"
        Me.MSPartyState.ReadOnly = True
        Me.MSPartyState.Width = 125
        '
        'MSPartyStateCode
        '
        Me.MSPartyStateCode.DataPropertyName = "MSPartyStateCode"
        Me.MSPartyStateCode.HeaderText = "MSPartyStateCode"
        Me.MSPartyStateCode.MinimumWidth = 6
        Me.MSPartyStateCode.Name = "MSPartyStateCode"
        Me.MSPartyStateCode.ReadOnly = True
        Me.MSPartyStateCode.Width = 125
        '
        'MSGSTTransactonType
        '
        Me.MSGSTTransactonType.DataPropertyName = "MSGSTTransactonType"
        Me.MSGSTTransactonType.HeaderText = "MSGSTTransactonType"
        Me.MSGSTTransactonType.MinimumWidth = 6
        Me.MSGSTTransactonType.Name = "MSGSTTransactonType"
        Me.MSGSTTransactonType.ReadOnly = True
        Me.MSGSTTransactonType.Width = 125
        '
        'MSGSTBusinessType
        '
        Me.MSGSTBusinessType.DataPropertyName = "MSGSTBusinessType"
        Me.MSGSTBusinessType.HeaderText = "MSGSTBusinessType"
        Me.MSGSTBusinessType.MinimumWidth = 6
        Me.MSGSTBusinessType.Name = "MSGSTBusinessType"
        Me.MSGSTBusinessType.ReadOnly = True
        Me.MSGSTBusinessType.Width = 125
        '
        'MSConvCurrencyNM
        '
        Me.MSConvCurrencyNM.DataPropertyName = "MSConvCurrencyNM"
        Me.MSConvCurrencyNM.HeaderText = "MSConvCurrencyNM"
        Me.MSConvCurrencyNM.Name = "MSConvCurrencyNM"
        Me.MSConvCurrencyNM.ReadOnly = True
        '
        'MSConvCurrencyRate
        '
        Me.MSConvCurrencyRate.DataPropertyName = "MSConvCurrencyRate"
        Me.MSConvCurrencyRate.HeaderText = "MSConvCurrencyRate"
        Me.MSConvCurrencyRate.Name = "MSConvCurrencyRate"
        Me.MSConvCurrencyRate.ReadOnly = True
        '
        'MSConvPriceTotal
        '
        Me.MSConvPriceTotal.DataPropertyName = "MSConvPriceTotal"
        Me.MSConvPriceTotal.HeaderText = "MSConvPriceTotal"
        Me.MSConvPriceTotal.Name = "MSConvPriceTotal"
        Me.MSConvPriceTotal.ReadOnly = True
        '
        'MSConvDiscTotal
        '
        Me.MSConvDiscTotal.DataPropertyName = "MSConvDiscTotal"
        Me.MSConvDiscTotal.HeaderText = "MSConvDiscTotal"
        Me.MSConvDiscTotal.Name = "MSConvDiscTotal"
        Me.MSConvDiscTotal.ReadOnly = True
        '
        'MSConvNetPriceTotal
        '
        Me.MSConvNetPriceTotal.DataPropertyName = "MSConvNetPriceTotal"
        Me.MSConvNetPriceTotal.HeaderText = "MSConvNetPriceTotal"
        Me.MSConvNetPriceTotal.Name = "MSConvNetPriceTotal"
        Me.MSConvNetPriceTotal.ReadOnly = True
        '
        'MSConvTaxTotal
        '
        Me.MSConvTaxTotal.DataPropertyName = "MSConvTaxTotal"
        Me.MSConvTaxTotal.HeaderText = "MSConvTaxTotal"
        Me.MSConvTaxTotal.Name = "MSConvTaxTotal"
        Me.MSConvTaxTotal.ReadOnly = True
        '
        'MSConvNetTotal
        '
        Me.MSConvNetTotal.DataPropertyName = "MSConvNetTotal"
        Me.MSConvNetTotal.HeaderText = "MSConvNetTotal"
        Me.MSConvNetTotal.Name = "MSConvNetTotal"
        Me.MSConvNetTotal.ReadOnly = True
        '
        'MSConvInwords
        '
        Me.MSConvInwords.DataPropertyName = "MSConvInwords"
        Me.MSConvInwords.HeaderText = "MSConvInwords"
        Me.MSConvInwords.Name = "MSConvInwords"
        Me.MSConvInwords.ReadOnly = True
        '
        'MSRef1
        '
        Me.MSRef1.DataPropertyName = "MSRef1"
        Me.MSRef1.HeaderText = "MSRef1"
        Me.MSRef1.Name = "MSRef1"
        Me.MSRef1.ReadOnly = True
        '
        'MSRef2
        '
        Me.MSRef2.DataPropertyName = "MSRef2"
        Me.MSRef2.HeaderText = "MSRef2"
        Me.MSRef2.Name = "MSRef2"
        Me.MSRef2.ReadOnly = True
        '
        'MSRef3
        '
        Me.MSRef3.DataPropertyName = "MSRef3"
        Me.MSRef3.HeaderText = "MSRef3"
        Me.MSRef3.Name = "MSRef3"
        Me.MSRef3.ReadOnly = True
        '
        'MSRef4
        '
        Me.MSRef4.DataPropertyName = "MSRef4"
        Me.MSRef4.HeaderText = "MSRef4"
        Me.MSRef4.Name = "MSRef4"
        Me.MSRef4.ReadOnly = True
        '
        'MSRef5
        '
        Me.MSRef5.DataPropertyName = "MSRef5"
        Me.MSRef5.HeaderText = "MSRef5"
        Me.MSRef5.Name = "MSRef5"
        Me.MSRef5.ReadOnly = True
        '
        'MSRef6
        '
        Me.MSRef6.DataPropertyName = "MSRef6"
        Me.MSRef6.HeaderText = "MSRef6"
        Me.MSRef6.Name = "MSRef6"
        Me.MSRef6.ReadOnly = True
        '
        'MSRef7
        '
        Me.MSRef7.DataPropertyName = "MSRef7"
        Me.MSRef7.HeaderText = "MSRef7"
        Me.MSRef7.Name = "MSRef7"
        Me.MSRef7.ReadOnly = True
        '
        'MSRef8
        '
        Me.MSRef8.DataPropertyName = "MSRef8"
        Me.MSRef8.HeaderText = "MSRef8"
        Me.MSRef8.Name = "MSRef8"
        Me.MSRef8.ReadOnly = True
        '
        'MSRef9
        '
        Me.MSRef9.DataPropertyName = "MSRef9"
        Me.MSRef9.HeaderText = "MSRef9"
        Me.MSRef9.Name = "MSRef9"
        Me.MSRef9.ReadOnly = True
        '
        'MSRef10
        '
        Me.MSRef10.DataPropertyName = "MSRef10"
        Me.MSRef10.HeaderText = "MSRef10"
        Me.MSRef10.Name = "MSRef10"
        Me.MSRef10.ReadOnly = True
        '
        'MSNonTaxableValue
        '
        Me.MSNonTaxableValue.DataPropertyName = "MSNonTaxableValue"
        Me.MSNonTaxableValue.HeaderText = "MSNonTaxableValue"
        Me.MSNonTaxableValue.Name = "MSNonTaxableValue"
        Me.MSNonTaxableValue.ReadOnly = True
        '
        'MSPartyMob
        '
        Me.MSPartyMob.DataPropertyName = "MSPartyMob"
        Me.MSPartyMob.HeaderText = "MSPartyMob"
        Me.MSPartyMob.Name = "MSPartyMob"
        Me.MSPartyMob.ReadOnly = True
        '
        'MSPartyAddress
        '
        Me.MSPartyAddress.DataPropertyName = "MSPartyAddress"
        Me.MSPartyAddress.HeaderText = "MSPartyAddress"
        Me.MSPartyAddress.Name = "MSPartyAddress"
        Me.MSPartyAddress.ReadOnly = True
        '
        'MSOrderType
        '
        Me.MSOrderType.DataPropertyName = "MSOrderType"
        Me.MSOrderType.HeaderText = "MSOrderType"
        Me.MSOrderType.Name = "MSOrderType"
        Me.MSOrderType.ReadOnly = True
        '
        'MSOrderRef
        '
        Me.MSOrderRef.DataPropertyName = "MSOrderRef"
        Me.MSOrderRef.HeaderText = "MSOrderRef"
        Me.MSOrderRef.Name = "MSOrderRef"
        Me.MSOrderRef.ReadOnly = True
        '
        'MSProfitPer
        '
        Me.MSProfitPer.DataPropertyName = "MSProfitPer"
        Me.MSProfitPer.HeaderText = "MSProfitPer"
        Me.MSProfitPer.Name = "MSProfitPer"
        Me.MSProfitPer.ReadOnly = True
        '
        'MSShift
        '
        Me.MSShift.DataPropertyName = "MSShift"
        Me.MSShift.HeaderText = "MSShift"
        Me.MSShift.Name = "MSShift"
        Me.MSShift.ReadOnly = True
        '
        'MSFreeQty
        '
        Me.MSFreeQty.DataPropertyName = "MSFreeQty"
        Me.MSFreeQty.HeaderText = "MSFreeQty"
        Me.MSFreeQty.Name = "MSFreeQty"
        Me.MSFreeQty.ReadOnly = True
        '
        'MSFreeAmt
        '
        Me.MSFreeAmt.DataPropertyName = "MSFreeAmt"
        Me.MSFreeAmt.HeaderText = "MSFreeAmt"
        Me.MSFreeAmt.Name = "MSFreeAmt"
        Me.MSFreeAmt.ReadOnly = True
        '
        'MSOrderID
        '
        Me.MSOrderID.DataPropertyName = "MSOrderID"
        Me.MSOrderID.HeaderText = "MSOrderID"
        Me.MSOrderID.Name = "MSOrderID"
        Me.MSOrderID.ReadOnly = True
        '
        'MSTaxCalculationMode
        '
        Me.MSTaxCalculationMode.DataPropertyName = "MSTaxCalculationMode"
        Me.MSTaxCalculationMode.HeaderText = "MSTaxCalculationMode"
        Me.MSTaxCalculationMode.Name = "MSTaxCalculationMode"
        Me.MSTaxCalculationMode.ReadOnly = True
        '
        'MSCustomsDate
        '
        Me.MSCustomsDate.DataPropertyName = "MSCustomsDate"
        Me.MSCustomsDate.HeaderText = "MSCustomsDate"
        Me.MSCustomsDate.Name = "MSCustomsDate"
        Me.MSCustomsDate.ReadOnly = True
        '
        'MSCustomsDocNo
        '
        Me.MSCustomsDocNo.DataPropertyName = "MSCustomsDocNo"
        Me.MSCustomsDocNo.HeaderText = "MSCustomsDocNo"
        Me.MSCustomsDocNo.Name = "MSCustomsDocNo"
        Me.MSCustomsDocNo.ReadOnly = True
        '
        'MSCustomsCurrency
        '
        Me.MSCustomsCurrency.DataPropertyName = "MSCustomsCurrency"
        Me.MSCustomsCurrency.HeaderText = "MSCustomsCurrency"
        Me.MSCustomsCurrency.Name = "MSCustomsCurrency"
        Me.MSCustomsCurrency.ReadOnly = True
        '
        'MSCustomsBillAmt
        '
        Me.MSCustomsBillAmt.DataPropertyName = "MSCustomsBillAmt"
        Me.MSCustomsBillAmt.HeaderText = "MSCustomsBillAmt"
        Me.MSCustomsBillAmt.Name = "MSCustomsBillAmt"
        Me.MSCustomsBillAmt.ReadOnly = True
        '
        'MSCustomsCIFValue
        '
        Me.MSCustomsCIFValue.DataPropertyName = "MSCustomsCIFValue"
        Me.MSCustomsCIFValue.HeaderText = "MSCustomsCIFValue"
        Me.MSCustomsCIFValue.Name = "MSCustomsCIFValue"
        Me.MSCustomsCIFValue.ReadOnly = True
        '
        'MSCustomsDuty
        '
        Me.MSCustomsDuty.DataPropertyName = "MSCustomsDuty"
        Me.MSCustomsDuty.HeaderText = "MSCustomsDuty"
        Me.MSCustomsDuty.Name = "MSCustomsDuty"
        Me.MSCustomsDuty.ReadOnly = True
        '
        'MSCustomsTaxable
        '
        Me.MSCustomsTaxable.DataPropertyName = "MSCustomsTaxable"
        Me.MSCustomsTaxable.HeaderText = "MSCustomsTaxable"
        Me.MSCustomsTaxable.Name = "MSCustomsTaxable"
        Me.MSCustomsTaxable.ReadOnly = True
        '
        'MSCustomsVAT
        '
        Me.MSCustomsVAT.DataPropertyName = "MSCustomsVAT"
        Me.MSCustomsVAT.HeaderText = "MSCustomsVAT"
        Me.MSCustomsVAT.Name = "MSCustomsVAT"
        Me.MSCustomsVAT.ReadOnly = True
        '
        'MSCustomsOtherCharges
        '
        Me.MSCustomsOtherCharges.DataPropertyName = "MSCustomsOtherCharges"
        Me.MSCustomsOtherCharges.HeaderText = "MSCustomsOtherCharges"
        Me.MSCustomsOtherCharges.Name = "MSCustomsOtherCharges"
        Me.MSCustomsOtherCharges.ReadOnly = True
        '
        'MSCustomsDefinite
        '
        Me.MSCustomsDefinite.DataPropertyName = "MSCustomsDefinite"
        Me.MSCustomsDefinite.HeaderText = "MSCustomsDefinite"
        Me.MSCustomsDefinite.Name = "MSCustomsDefinite"
        Me.MSCustomsDefinite.ReadOnly = True
        '
        'MSCustomsMOP
        '
        Me.MSCustomsMOP.DataPropertyName = "MSCustomsMOP"
        Me.MSCustomsMOP.HeaderText = "MSCustomsMOP"
        Me.MSCustomsMOP.Name = "MSCustomsMOP"
        Me.MSCustomsMOP.ReadOnly = True
        '
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'UserAcc2TableAdapter
        '
        Me.UserAcc2TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AlternativeItemsTableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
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
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Me.UserAcc2TableAdapter
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        '
        'TransactionSingleTBLTableAdapter
        '
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(12, 48)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(168, 24)
        Me.RadioButton1.TabIndex = 19
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Paste Item List Only"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(12, 78)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(211, 24)
        Me.RadioButton2.TabIndex = 20
        Me.RadioButton2.Text = "Paste Item List with Tittles"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(227, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(79, 33)
        Me.Button4.TabIndex = 414
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(305, 33)
        Me.MoveLbl.TabIndex = 415
        Me.MoveLbl.Text = "  Paste"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasteBtn
        '
        Me.PasteBtn.BackColor = System.Drawing.Color.Teal
        Me.PasteBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.PasteBtn.FlatAppearance.BorderSize = 0
        Me.PasteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PasteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PasteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PasteBtn.ForeColor = System.Drawing.Color.White
        Me.PasteBtn.Location = New System.Drawing.Point(93, 121)
        Me.PasteBtn.Name = "PasteBtn"
        Me.PasteBtn.Size = New System.Drawing.Size(129, 28)
        Me.PasteBtn.TabIndex = 413
        Me.PasteBtn.Text = "Paste"
        Me.PasteBtn.UseVisualStyleBackColor = False
        '
        'PasteFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(305, 166)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.PasteBtn)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.TransactionSingleTBLDataGridView)
        Me.Controls.Add(Me.FillByMSBranchMSVoucherNameMSInvNoToolStrip)
        Me.Controls.Add(Me.FillByMBranchMVoucherNameMInvNoToolStrip)
        Me.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.Controls.Add(Me.FillByUserNameToolStrip)
        Me.Controls.Add(CopyVoucherNumberLabel)
        Me.Controls.Add(Me.CopyVoucherNumberTextBox)
        Me.Controls.Add(CopyVoucherLabel)
        Me.Controls.Add(Me.CopyVoucherTextBox)
        Me.Controls.Add(CopyBranchLabel)
        Me.Controls.Add(Me.CopyBranchTextBox)
        Me.Controls.Add(UserNameLabel)
        Me.Controls.Add(Me.UserNameTextBox)
        Me.Controls.Add(Me.UserAcc2BindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PasteFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PasteFrm"
        CType(Me.UserAcc2BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UserAcc2BindingNavigator.ResumeLayout(False)
        Me.UserAcc2BindingNavigator.PerformLayout()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByUserNameToolStrip.ResumeLayout(False)
        Me.FillByUserNameToolStrip.PerformLayout()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.ResumeLayout(False)
        Me.FillByMBranchMVoucherNameMInvNoToolStrip.PerformLayout()
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStrip.ResumeLayout(False)
        Me.FillByMSBranchMSVoucherNameMSInvNoToolStrip.PerformLayout()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
