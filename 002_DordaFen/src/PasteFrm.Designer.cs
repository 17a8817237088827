namespace DordaFen
{
    public partial class PasteFrm : global::System.Windows.Forms.Form
    {
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new global::System.ComponentModel.Container();
            global::System.Windows.Forms.Label UserNameLabel;
            global::System.Windows.Forms.Label CopyBranchLabel;
            global::System.Windows.Forms.Label CopyVoucherLabel;
            global::System.Windows.Forms.Label CopyVoucherNumberLabel;
            global::System.ComponentModel.ComponentResourceManager resources = new global::System.ComponentModel.ComponentResourceManager(typeof(PasteFrm));
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle1 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle2 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle3 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle4 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle5 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle6 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle7 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle8 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle9 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle10 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle11 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle12 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle13 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle14 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle15 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle16 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle17 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle18 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle19 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle20 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle21 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle22 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle23 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle24 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle25 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle26 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle27 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle28 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle29 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle30 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle31 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle32 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle33 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle34 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle35 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle36 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle37 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle38 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle39 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle40 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle41 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle42 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle43 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle44 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle45 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle46 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle47 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle48 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle49 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle50 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle51 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle52 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle53 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle54 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle55 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle56 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle57 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle58 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle59 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle60 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle61 = new global::System.Windows.Forms.DataGridViewCellStyle();
            global::System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle62 = new global::System.Windows.Forms.DataGridViewCellStyle();
            this.UserAcc2BindingNavigator = new global::System.Windows.Forms.BindingNavigator(this.components);
            this.BindingNavigatorAddNewItem = new global::System.Windows.Forms.ToolStripButton();
            this.UserAcc2BindingSource = new global::System.Windows.Forms.BindingSource(this.components);
            this.DordaFenDBDataSet = new global::DordaFen.DordaFenDBDataSet();
            this.BindingNavigatorCountItem = new global::System.Windows.Forms.ToolStripLabel();
            this.BindingNavigatorDeleteItem = new global::System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorMoveFirstItem = new global::System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorMovePreviousItem = new global::System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorSeparator = new global::System.Windows.Forms.ToolStripSeparator();
            this.BindingNavigatorPositionItem = new global::System.Windows.Forms.ToolStripTextBox();
            this.BindingNavigatorSeparator1 = new global::System.Windows.Forms.ToolStripSeparator();
            this.BindingNavigatorMoveNextItem = new global::System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorMoveLastItem = new global::System.Windows.Forms.ToolStripButton();
            this.BindingNavigatorSeparator2 = new global::System.Windows.Forms.ToolStripSeparator();
            this.UserAcc2BindingNavigatorSaveItem = new global::System.Windows.Forms.ToolStripButton();
            this.UserNameTextBox = new global::System.Windows.Forms.TextBox();
            this.CopyBranchTextBox = new global::System.Windows.Forms.TextBox();
            this.CopyVoucherTextBox = new global::System.Windows.Forms.TextBox();
            this.CopyVoucherNumberTextBox = new global::System.Windows.Forms.TextBox();
            this.FillByUserNameToolStrip = new global::System.Windows.Forms.ToolStrip();
            this.UserNameToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.UserNameToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.FillByUserNameToolStripButton = new global::System.Windows.Forms.ToolStripButton();
            this.ToolStripButton1 = new global::System.Windows.Forms.ToolStripButton();
            this.TransactionsTBLDataGridView = new global::System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn111 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn112 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn113 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn114 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn115 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn116 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn117 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn118 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn119 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn120 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn121 = new global::System.Windows.Forms.DataGridViewButtonColumn();
            this.DataGridViewTextBoxColumn122 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn123 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn124 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn125 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn126 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn127 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn128 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn129 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn130 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn131 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn132 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn133 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn134 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn135 = new global::System.Windows.Forms.DataGridViewButtonColumn();
            this.DataGridViewTextBoxColumn136 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn137 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn138 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn139 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn140 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn141 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn142 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn143 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn144 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn145 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn146 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn147 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn148 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn149 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn150 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn151 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn152 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn153 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn154 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn155 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn156 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn157 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn158 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn159 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn160 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn161 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn162 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn163 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn164 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn165 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn166 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn167 = new global::System.Windows.Forms.DataGridViewButtonColumn();
            this.DataGridViewTextBoxColumn168 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MBatchStatus = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MUnitConvStatus = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MDestinationBranch = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MTransactionBranch = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MProcessStatus = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MBatchPackingDt = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MItemDescription = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MImportingReference = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MPartyItemReference = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MWarranty = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MCountryOfOrigin = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MCustomize1 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MCustomize2 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MCustomize3 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MImportVoucher = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MImportVoucherNo = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MImportVoucherReference = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MImportVoucherDate = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MStkLocation = new global::System.Windows.Forms.DataGridViewButtonColumn();
            this.MProjectRef = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MArea = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MTotalCost = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MTAXCatShortNo = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MRateExtraAddDivided = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MTotalLandingCost = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MLandingCostPerUnit = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MPartyState = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MPartyStateCode = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MGSTTransactonType = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MGSTBusinessType = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MConvCurrencyNM = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MConvCurrencyRate = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MConvItemRate = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MConvPriceTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MConvDiscTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MConvNetPrice = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MConvTaxTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MConvNetTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MUpdRetaiPricePer = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MUpdRetaiPriceAmt = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MUpdWholesalePricePer = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MUpdWholesalePriceAmt = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MUpdMRPPer = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MUpdMRPAmt = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSection = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MServiceReminder = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MServiceRemindDays = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MServiceDueDate = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MDueTittle = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MNonTaxableValue = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MOrderType = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn474 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MProfitPer = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MFreeQty = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MFreeAmt = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MFreePandL = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MCountedQty = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MNetCosting = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MCoxtPlusTax = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MOrderID = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MPrint = new global::System.Windows.Forms.DataGridViewCheckBoxColumn();
            this.MKOTPass = new global::System.Windows.Forms.DataGridViewCheckBoxColumn();
            this.MRebatePer = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MRebateAmt = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MRebateSupplier = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MLastCost = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MLastCostTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MAverageCost = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MAverageCostTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MlandingCost = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MlandingCostTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MImageURL = new global::System.Windows.Forms.DataGridViewButtonColumn();
            this.MImage = new global::System.Windows.Forms.DataGridViewImageColumn();
            this.TransactionsTBLBindingSource = new global::System.Windows.Forms.BindingSource(this.components);
            this.FillByMBranchMVoucherNameMInvNoToolStrip = new global::System.Windows.Forms.ToolStrip();
            this.MBranchToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.MBranchToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.MVoucherNameToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.MVoucherNameToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.MInvNoToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.MInvNoToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.FillByMBranchMVoucherNameMInvNoToolStripButton = new global::System.Windows.Forms.ToolStripButton();
            this.FillByMSBranchMSVoucherNameMSInvNoToolStrip = new global::System.Windows.Forms.ToolStrip();
            this.MSBranchToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.MSBranchToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.MSVoucherNameToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.MSVoucherNameToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.MSInvNoToolStripLabel = new global::System.Windows.Forms.ToolStripLabel();
            this.MSInvNoToolStripTextBox = new global::System.Windows.Forms.ToolStripTextBox();
            this.FillByMSBranchMSVoucherNameMSInvNoToolStripButton = new global::System.Windows.Forms.ToolStripButton();
            this.TransactionSingleTBLDataGridView = new global::System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn257 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn258 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn259 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn260 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn261 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn262 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn263 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn264 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn265 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn266 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn267 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn268 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn269 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn270 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn271 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn272 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn273 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn274 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn275 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn276 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn277 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn278 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn279 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn280 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn281 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn282 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn283 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn284 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn285 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn286 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn287 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn288 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn289 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn290 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn291 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn292 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn293 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn294 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn295 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn296 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn297 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn298 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn299 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn300 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn301 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn302 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn303 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSProjectRef = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSArea = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSTAXCatShortNo = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSPartyState = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSPartyStateCode = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSGSTTransactonType = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSGSTBusinessType = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSConvCurrencyNM = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSConvCurrencyRate = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSConvPriceTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSConvDiscTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSConvNetPriceTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSConvTaxTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSConvNetTotal = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSConvInwords = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSRef1 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSRef2 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSRef3 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSRef4 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSRef5 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSRef6 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSRef7 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSRef8 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSRef9 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSRef10 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSNonTaxableValue = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSPartyMob = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSPartyAddress = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSOrderType = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSOrderRef = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSProfitPer = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSShift = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSFreeQty = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSFreeAmt = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSOrderID = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSTaxCalculationMode = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSCustomsDate = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSCustomsDocNo = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSCustomsCurrency = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSCustomsBillAmt = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSCustomsCIFValue = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSCustomsDuty = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSCustomsTaxable = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSCustomsVAT = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSCustomsOtherCharges = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSCustomsDefinite = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.MSCustomsMOP = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            this.TransactionSingleTBLBindingSource = new global::System.Windows.Forms.BindingSource(this.components);
            this.UserAcc2TableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter();
            this.TableAdapterManager = new global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            this.TransactionsTBLTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter();
            this.TransactionSingleTBLTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter();
            RadioButton1 = new global::System.Windows.Forms.RadioButton();
            RadioButton2 = new global::System.Windows.Forms.RadioButton();
            Button4 = new global::System.Windows.Forms.Button();
            MoveLbl = new global::System.Windows.Forms.Label();
            PasteBtn = new global::System.Windows.Forms.Button();
            UserNameLabel = new global::System.Windows.Forms.Label();
            CopyBranchLabel = new global::System.Windows.Forms.Label();
            CopyVoucherLabel = new global::System.Windows.Forms.Label();
            CopyVoucherNumberLabel = new global::System.Windows.Forms.Label();
            ((global::System.ComponentModel.ISupportInitialize)(this.UserAcc2BindingNavigator)).BeginInit();
            this.UserAcc2BindingNavigator.SuspendLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.UserAcc2BindingSource)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).BeginInit();
            this.FillByUserNameToolStrip.SuspendLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.TransactionsTBLDataGridView)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.TransactionsTBLBindingSource)).BeginInit();
            this.FillByMBranchMVoucherNameMInvNoToolStrip.SuspendLayout();
            this.FillByMSBranchMSVoucherNameMSInvNoToolStrip.SuspendLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.TransactionSingleTBLDataGridView)).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.TransactionSingleTBLBindingSource)).BeginInit();
            this.SuspendLayout();
            // 
            // UserNameLabel
            // 
            UserNameLabel.AutoSize = true;
            UserNameLabel.Location = new global::System.Drawing.Point(924, 42);
            UserNameLabel.Name = "UserNameLabel";
            UserNameLabel.Size = new global::System.Drawing.Size(63, 13);
            UserNameLabel.TabIndex = 1;
            UserNameLabel.Text = "User Name:";
            UserNameLabel.Click += new global::System.EventHandler(UserNameLabel_Click);
            // 
            // CopyBranchLabel
            // 
            CopyBranchLabel.AutoSize = true;
            CopyBranchLabel.Location = new global::System.Drawing.Point(916, 71);
            CopyBranchLabel.Name = "CopyBranchLabel";
            CopyBranchLabel.Size = new global::System.Drawing.Size(71, 13);
            CopyBranchLabel.TabIndex = 3;
            CopyBranchLabel.Text = "Copy Branch:";
            // 
            // CopyVoucherLabel
            // 
            CopyVoucherLabel.AutoSize = true;
            CopyVoucherLabel.Location = new global::System.Drawing.Point(910, 97);
            CopyVoucherLabel.Name = "CopyVoucherLabel";
            CopyVoucherLabel.Size = new global::System.Drawing.Size(77, 13);
            CopyVoucherLabel.TabIndex = 5;
            CopyVoucherLabel.Text = "Copy Voucher:";
            // 
            // CopyVoucherNumberLabel
            // 
            CopyVoucherNumberLabel.AutoSize = true;
            CopyVoucherNumberLabel.Location = new global::System.Drawing.Point(870, 123);
            CopyVoucherNumberLabel.Name = "CopyVoucherNumberLabel";
            CopyVoucherNumberLabel.Size = new global::System.Drawing.Size(117, 13);
            CopyVoucherNumberLabel.TabIndex = 7;
            CopyVoucherNumberLabel.Text = "Copy Voucher Number:";
            // 
            // UserAcc2BindingNavigator
            // 
            this.UserAcc2BindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
            this.UserAcc2BindingNavigator.BindingSource = this.UserAcc2BindingSource;
            this.UserAcc2BindingNavigator.CountItem = this.BindingNavigatorCountItem;
            this.UserAcc2BindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
            this.UserAcc2BindingNavigator.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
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
            this.UserAcc2BindingNavigator.Location = new global::System.Drawing.Point(0, 0);
            this.UserAcc2BindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
            this.UserAcc2BindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
            this.UserAcc2BindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
            this.UserAcc2BindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
            this.UserAcc2BindingNavigator.Name = "UserAcc2BindingNavigator";
            this.UserAcc2BindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
            this.UserAcc2BindingNavigator.Size = new global::System.Drawing.Size(800, 25);
            this.UserAcc2BindingNavigator.TabIndex = 0;
            this.UserAcc2BindingNavigator.Text = "BindingNavigator1";
            this.UserAcc2BindingNavigator.Visible = false;
            // 
            // BindingNavigatorAddNewItem
            // 
            this.BindingNavigatorAddNewItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorAddNewItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
            this.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            this.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorAddNewItem.Size = new global::System.Drawing.Size(23, 22);
            this.BindingNavigatorAddNewItem.Text = "Add new";
            // 
            // UserAcc2BindingSource
            // 
            this.UserAcc2BindingSource.DataMember = "UserAcc2";
            this.UserAcc2BindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // DordaFenDBDataSet
            // 
            this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            this.DordaFenDBDataSet.SchemaSerializationMode = global::System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // BindingNavigatorCountItem
            // 
            this.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
            this.BindingNavigatorCountItem.Size = new global::System.Drawing.Size(35, 22);
            this.BindingNavigatorCountItem.Text = "of {0}";
            this.BindingNavigatorCountItem.ToolTipText = "Total number of items";
            // 
            // BindingNavigatorDeleteItem
            // 
            this.BindingNavigatorDeleteItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorDeleteItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
            this.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            this.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorDeleteItem.Size = new global::System.Drawing.Size(23, 22);
            this.BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // BindingNavigatorMoveFirstItem
            // 
            this.BindingNavigatorMoveFirstItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveFirstItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveFirstItem.Size = new global::System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            this.BindingNavigatorMovePreviousItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMovePreviousItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
            this.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            this.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMovePreviousItem.Size = new global::System.Drawing.Size(23, 22);
            this.BindingNavigatorMovePreviousItem.Text = "Move previous";
            // 
            // BindingNavigatorSeparator
            // 
            this.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
            this.BindingNavigatorSeparator.Size = new global::System.Drawing.Size(6, 25);
            // 
            // BindingNavigatorPositionItem
            // 
            this.BindingNavigatorPositionItem.AccessibleName = "Position";
            this.BindingNavigatorPositionItem.AutoSize = false;
            this.BindingNavigatorPositionItem.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
            this.BindingNavigatorPositionItem.Size = new global::System.Drawing.Size(50, 23);
            this.BindingNavigatorPositionItem.Text = "0";
            this.BindingNavigatorPositionItem.ToolTipText = "Current position";
            // 
            // BindingNavigatorSeparator1
            // 
            this.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
            this.BindingNavigatorSeparator1.Size = new global::System.Drawing.Size(6, 25);
            // 
            // BindingNavigatorMoveNextItem
            // 
            this.BindingNavigatorMoveNextItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveNextItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
            this.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            this.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveNextItem.Size = new global::System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            this.BindingNavigatorMoveLastItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveLastItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
            this.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            this.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveLastItem.Size = new global::System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveLastItem.Text = "Move last";
            // 
            // BindingNavigatorSeparator2
            // 
            this.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            this.BindingNavigatorSeparator2.Size = new global::System.Drawing.Size(6, 25);
            // 
            // UserAcc2BindingNavigatorSaveItem
            // 
            this.UserAcc2BindingNavigatorSaveItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.UserAcc2BindingNavigatorSaveItem.Image = (global::System.Drawing.Image)resources.GetObject("UserAcc2BindingNavigatorSaveItem.Image");
            this.UserAcc2BindingNavigatorSaveItem.Name = "UserAcc2BindingNavigatorSaveItem";
            this.UserAcc2BindingNavigatorSaveItem.Size = new global::System.Drawing.Size(23, 22);
            this.UserAcc2BindingNavigatorSaveItem.Text = "Save Data";
            // 
            // UserNameTextBox
            // 
            this.UserNameTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.UserAcc2BindingSource, "UserName", true));
            this.UserNameTextBox.Location = new global::System.Drawing.Point(993, 42);
            this.UserNameTextBox.Name = "UserNameTextBox";
            this.UserNameTextBox.Size = new global::System.Drawing.Size(100, 20);
            this.UserNameTextBox.TabIndex = 2;
            // 
            // CopyBranchTextBox
            // 
            this.CopyBranchTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.UserAcc2BindingSource, "CopyBranch", true));
            this.CopyBranchTextBox.Location = new global::System.Drawing.Point(993, 68);
            this.CopyBranchTextBox.Name = "CopyBranchTextBox";
            this.CopyBranchTextBox.Size = new global::System.Drawing.Size(100, 20);
            this.CopyBranchTextBox.TabIndex = 4;
            // 
            // CopyVoucherTextBox
            // 
            this.CopyVoucherTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.UserAcc2BindingSource, "CopyVoucher", true));
            this.CopyVoucherTextBox.Location = new global::System.Drawing.Point(993, 94);
            this.CopyVoucherTextBox.Name = "CopyVoucherTextBox";
            this.CopyVoucherTextBox.Size = new global::System.Drawing.Size(100, 20);
            this.CopyVoucherTextBox.TabIndex = 6;
            // 
            // CopyVoucherNumberTextBox
            // 
            this.CopyVoucherNumberTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.UserAcc2BindingSource, "CopyVoucherNumber", true));
            this.CopyVoucherNumberTextBox.Location = new global::System.Drawing.Point(993, 120);
            this.CopyVoucherNumberTextBox.Name = "CopyVoucherNumberTextBox";
            this.CopyVoucherNumberTextBox.Size = new global::System.Drawing.Size(100, 20);
            this.CopyVoucherNumberTextBox.TabIndex = 8;
            // 
            // FillByUserNameToolStrip
            // 
            this.FillByUserNameToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            this.UserNameToolStripLabel,
            this.UserNameToolStripTextBox,
            this.FillByUserNameToolStripButton,
            this.ToolStripButton1});
            this.FillByUserNameToolStrip.Location = new global::System.Drawing.Point(0, 0);
            this.FillByUserNameToolStrip.Name = "FillByUserNameToolStrip";
            this.FillByUserNameToolStrip.Size = new global::System.Drawing.Size(1137, 25);
            this.FillByUserNameToolStrip.TabIndex = 9;
            this.FillByUserNameToolStrip.Text = "FillByUserNameToolStrip";
            this.FillByUserNameToolStrip.Visible = false;
            // 
            // UserNameToolStripLabel
            // 
            this.UserNameToolStripLabel.Name = "UserNameToolStripLabel";
            this.UserNameToolStripLabel.Size = new global::System.Drawing.Size(65, 22);
            this.UserNameToolStripLabel.Text = "UserName:";
            // 
            // UserNameToolStripTextBox
            // 
            this.UserNameToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.UserNameToolStripTextBox.Name = "UserNameToolStripTextBox";
            this.UserNameToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            // 
            // FillByUserNameToolStripButton
            // 
            this.FillByUserNameToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByUserNameToolStripButton.Name = "FillByUserNameToolStripButton";
            this.FillByUserNameToolStripButton.Size = new global::System.Drawing.Size(94, 22);
            this.FillByUserNameToolStripButton.Text = "FillByUserName";
            // 
            // ToolStripButton1
            // 
            this.ToolStripButton1.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.ToolStripButton1.Image = (global::System.Drawing.Image)resources.GetObject("ToolStripButton1.Image");
            this.ToolStripButton1.ImageTransparentColor = global::System.Drawing.Color.Magenta;
            this.ToolStripButton1.Name = "ToolStripButton1";
            this.ToolStripButton1.Size = new global::System.Drawing.Size(23, 22);
            this.ToolStripButton1.Text = "ToolStripButton1";
            // 
            // TransactionsTBLDataGridView
            // 
            this.TransactionsTBLDataGridView.AllowUserToAddRows = false;
            this.TransactionsTBLDataGridView.AllowUserToDeleteRows = false;
            this.TransactionsTBLDataGridView.AllowUserToOrderColumns = true;
            DataGridViewCellStyle1.BackColor = global::System.Drawing.Color.White;
            this.TransactionsTBLDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1;
            this.TransactionsTBLDataGridView.AutoGenerateColumns = false;
            this.TransactionsTBLDataGridView.BackgroundColor = global::System.Drawing.Color.White;
            this.TransactionsTBLDataGridView.BorderStyle = global::System.Windows.Forms.BorderStyle.None;
            this.TransactionsTBLDataGridView.CellBorderStyle = global::System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical;
            this.TransactionsTBLDataGridView.ColumnHeadersBorderStyle = global::System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
            this.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.TransactionsTBLDataGridView.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn111,
            this.DataGridViewTextBoxColumn112,
            this.DataGridViewTextBoxColumn113,
            this.DataGridViewTextBoxColumn114,
            this.DataGridViewTextBoxColumn115,
            this.DataGridViewTextBoxColumn116,
            this.DataGridViewTextBoxColumn117,
            this.DataGridViewTextBoxColumn118,
            this.DataGridViewTextBoxColumn119,
            this.DataGridViewTextBoxColumn120,
            this.DataGridViewTextBoxColumn121,
            this.DataGridViewTextBoxColumn122,
            this.DataGridViewTextBoxColumn123,
            this.DataGridViewTextBoxColumn124,
            this.DataGridViewTextBoxColumn125,
            this.DataGridViewTextBoxColumn126,
            this.DataGridViewTextBoxColumn127,
            this.DataGridViewTextBoxColumn128,
            this.DataGridViewTextBoxColumn129,
            this.DataGridViewTextBoxColumn130,
            this.DataGridViewTextBoxColumn131,
            this.DataGridViewTextBoxColumn132,
            this.DataGridViewTextBoxColumn133,
            this.DataGridViewTextBoxColumn134,
            this.DataGridViewTextBoxColumn135,
            this.DataGridViewTextBoxColumn136,
            this.DataGridViewTextBoxColumn137,
            this.DataGridViewTextBoxColumn138,
            this.DataGridViewTextBoxColumn139,
            this.DataGridViewTextBoxColumn140,
            this.DataGridViewTextBoxColumn141,
            this.DataGridViewTextBoxColumn142,
            this.DataGridViewTextBoxColumn143,
            this.DataGridViewTextBoxColumn144,
            this.DataGridViewTextBoxColumn145,
            this.DataGridViewTextBoxColumn146,
            this.DataGridViewTextBoxColumn147,
            this.DataGridViewTextBoxColumn148,
            this.DataGridViewTextBoxColumn149,
            this.DataGridViewTextBoxColumn150,
            this.DataGridViewTextBoxColumn151,
            this.DataGridViewTextBoxColumn152,
            this.DataGridViewTextBoxColumn153,
            this.DataGridViewTextBoxColumn154,
            this.DataGridViewTextBoxColumn155,
            this.DataGridViewTextBoxColumn156,
            this.DataGridViewTextBoxColumn157,
            this.DataGridViewTextBoxColumn158,
            this.DataGridViewTextBoxColumn159,
            this.DataGridViewTextBoxColumn160,
            this.DataGridViewTextBoxColumn161,
            this.DataGridViewTextBoxColumn162,
            this.DataGridViewTextBoxColumn163,
            this.DataGridViewTextBoxColumn164,
            this.DataGridViewTextBoxColumn165,
            this.DataGridViewTextBoxColumn166,
            this.DataGridViewTextBoxColumn167,
            this.DataGridViewTextBoxColumn168,
            this.MBatchStatus,
            this.MUnitConvStatus,
            this.MDestinationBranch,
            this.MTransactionBranch,
            this.MProcessStatus,
            this.MBatchPackingDt,
            this.MItemDescription,
            this.MImportingReference,
            this.MPartyItemReference,
            this.MWarranty,
            this.MCountryOfOrigin,
            this.MCustomize1,
            this.MCustomize2,
            this.MCustomize3,
            this.MImportVoucher,
            this.MImportVoucherNo,
            this.MImportVoucherReference,
            this.MImportVoucherDate,
            this.MStkLocation,
            this.MProjectRef,
            this.MArea,
            this.MTotalCost,
            this.MTAXCatShortNo,
            this.MRateExtraAddDivided,
            this.MTotalLandingCost,
            this.MLandingCostPerUnit,
            this.MPartyState,
            this.MPartyStateCode,
            this.MGSTTransactonType,
            this.MGSTBusinessType,
            this.MConvCurrencyNM,
            this.MConvCurrencyRate,
            this.MConvItemRate,
            this.MConvPriceTotal,
            this.MConvDiscTotal,
            this.MConvNetPrice,
            this.MConvTaxTotal,
            this.MConvNetTotal,
            this.MUpdRetaiPricePer,
            this.MUpdRetaiPriceAmt,
            this.MUpdWholesalePricePer,
            this.MUpdWholesalePriceAmt,
            this.MUpdMRPPer,
            this.MUpdMRPAmt,
            this.MSection,
            this.MServiceReminder,
            this.MServiceRemindDays,
            this.MServiceDueDate,
            this.MDueTittle,
            this.MNonTaxableValue,
            this.MOrderType,
            this.DataGridViewTextBoxColumn474,
            this.MProfitPer,
            this.MFreeQty,
            this.MFreeAmt,
            this.MFreePandL,
            this.MCountedQty,
            this.MNetCosting,
            this.MCoxtPlusTax,
            this.MOrderID,
            this.MPrint,
            this.MKOTPass,
            this.MRebatePer,
            this.MRebateAmt,
            this.MRebateSupplier,
            this.MLastCost,
            this.MLastCostTotal,
            this.MAverageCost,
            this.MAverageCostTotal,
            this.MlandingCost,
            this.MlandingCostTotal,
            this.MImageURL,
            this.MImage});
            this.TransactionsTBLDataGridView.DataSource = this.TransactionsTBLBindingSource;
            DataGridViewCellStyle2.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle2.BackColor = global::System.Drawing.SystemColors.ButtonFace;
            DataGridViewCellStyle2.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 11.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            DataGridViewCellStyle2.ForeColor = global::System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle2.SelectionBackColor = global::System.Drawing.Color.FromArgb(0, 64, 64);
            DataGridViewCellStyle2.SelectionForeColor = global::System.Drawing.Color.White;
            DataGridViewCellStyle2.WrapMode = global::System.Windows.Forms.DataGridViewTriState.False;
            this.TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle2;
            this.TransactionsTBLDataGridView.Location = new global::System.Drawing.Point(886, 146);
            this.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView";
            this.TransactionsTBLDataGridView.RowHeadersVisible = false;
            this.TransactionsTBLDataGridView.RowHeadersWidth = 51;
            this.TransactionsTBLDataGridView.Size = new global::System.Drawing.Size(345, 217);
            this.TransactionsTBLDataGridView.TabIndex = 14;
            // 
            // DataGridViewTextBoxColumn111
            // 
            this.DataGridViewTextBoxColumn111.DataPropertyName = "MID";
            this.DataGridViewTextBoxColumn111.HeaderText = "MID";
            this.DataGridViewTextBoxColumn111.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111";
            this.DataGridViewTextBoxColumn111.ReadOnly = true;
            this.DataGridViewTextBoxColumn111.Visible = false;
            this.DataGridViewTextBoxColumn111.Width = 125;
            // 
            // DataGridViewTextBoxColumn112
            // 
            this.DataGridViewTextBoxColumn112.DataPropertyName = "MVoucherName";
            this.DataGridViewTextBoxColumn112.HeaderText = "MVoucherName";
            this.DataGridViewTextBoxColumn112.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112";
            this.DataGridViewTextBoxColumn112.ReadOnly = true;
            this.DataGridViewTextBoxColumn112.Visible = false;
            this.DataGridViewTextBoxColumn112.Width = 125;
            // 
            // DataGridViewTextBoxColumn113
            // 
            this.DataGridViewTextBoxColumn113.DataPropertyName = "MVoucherType";
            this.DataGridViewTextBoxColumn113.HeaderText = "MVoucherType";
            this.DataGridViewTextBoxColumn113.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113";
            this.DataGridViewTextBoxColumn113.ReadOnly = true;
            this.DataGridViewTextBoxColumn113.Visible = false;
            this.DataGridViewTextBoxColumn113.Width = 125;
            // 
            // DataGridViewTextBoxColumn114
            // 
            this.DataGridViewTextBoxColumn114.DataPropertyName = "MInvNo";
            this.DataGridViewTextBoxColumn114.HeaderText = "MInvNo";
            this.DataGridViewTextBoxColumn114.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114";
            this.DataGridViewTextBoxColumn114.ReadOnly = true;
            this.DataGridViewTextBoxColumn114.Visible = false;
            this.DataGridViewTextBoxColumn114.Width = 125;
            // 
            // DataGridViewTextBoxColumn115
            // 
            this.DataGridViewTextBoxColumn115.DataPropertyName = "MParty";
            this.DataGridViewTextBoxColumn115.HeaderText = "MParty";
            this.DataGridViewTextBoxColumn115.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115";
            this.DataGridViewTextBoxColumn115.ReadOnly = true;
            this.DataGridViewTextBoxColumn115.Visible = false;
            this.DataGridViewTextBoxColumn115.Width = 125;
            // 
            // DataGridViewTextBoxColumn116
            // 
            this.DataGridViewTextBoxColumn116.DataPropertyName = "MTaxNo";
            this.DataGridViewTextBoxColumn116.HeaderText = "MTaxNo";
            this.DataGridViewTextBoxColumn116.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116";
            this.DataGridViewTextBoxColumn116.ReadOnly = true;
            this.DataGridViewTextBoxColumn116.Visible = false;
            this.DataGridViewTextBoxColumn116.Width = 125;
            // 
            // DataGridViewTextBoxColumn117
            // 
            this.DataGridViewTextBoxColumn117.DataPropertyName = "MReference";
            this.DataGridViewTextBoxColumn117.HeaderText = "MReference";
            this.DataGridViewTextBoxColumn117.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117";
            this.DataGridViewTextBoxColumn117.ReadOnly = true;
            this.DataGridViewTextBoxColumn117.Visible = false;
            this.DataGridViewTextBoxColumn117.Width = 125;
            // 
            // DataGridViewTextBoxColumn118
            // 
            this.DataGridViewTextBoxColumn118.DataPropertyName = "MDate";
            DataGridViewCellStyle3.Format = "d";
            DataGridViewCellStyle3.NullValue = null;
            this.DataGridViewTextBoxColumn118.DefaultCellStyle = DataGridViewCellStyle3;
            this.DataGridViewTextBoxColumn118.HeaderText = "MDate";
            this.DataGridViewTextBoxColumn118.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118";
            this.DataGridViewTextBoxColumn118.ReadOnly = true;
            this.DataGridViewTextBoxColumn118.Visible = false;
            this.DataGridViewTextBoxColumn118.Width = 125;
            // 
            // DataGridViewTextBoxColumn119
            // 
            this.DataGridViewTextBoxColumn119.DataPropertyName = "MTime";
            DataGridViewCellStyle4.Format = "t";
            DataGridViewCellStyle4.NullValue = null;
            this.DataGridViewTextBoxColumn119.DefaultCellStyle = DataGridViewCellStyle4;
            this.DataGridViewTextBoxColumn119.HeaderText = "MTime";
            this.DataGridViewTextBoxColumn119.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119";
            this.DataGridViewTextBoxColumn119.ReadOnly = true;
            this.DataGridViewTextBoxColumn119.Visible = false;
            this.DataGridViewTextBoxColumn119.Width = 125;
            // 
            // DataGridViewTextBoxColumn120
            // 
            this.DataGridViewTextBoxColumn120.DataPropertyName = "MPriceList";
            this.DataGridViewTextBoxColumn120.HeaderText = "MPriceList";
            this.DataGridViewTextBoxColumn120.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120";
            this.DataGridViewTextBoxColumn120.ReadOnly = true;
            this.DataGridViewTextBoxColumn120.Visible = false;
            this.DataGridViewTextBoxColumn120.Width = 125;
            // 
            // DataGridViewTextBoxColumn121
            // 
            this.DataGridViewTextBoxColumn121.DataPropertyName = "MEmployee";
            this.DataGridViewTextBoxColumn121.HeaderText = "Employee";
            this.DataGridViewTextBoxColumn121.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121";
            this.DataGridViewTextBoxColumn121.ReadOnly = true;
            this.DataGridViewTextBoxColumn121.Resizable = global::System.Windows.Forms.DataGridViewTriState.True;
            this.DataGridViewTextBoxColumn121.SortMode = global::System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
            // 
            // DataGridViewTextBoxColumn122
            // 
            this.DataGridViewTextBoxColumn122.DataPropertyName = "MMop";
            this.DataGridViewTextBoxColumn122.HeaderText = "MMop";
            this.DataGridViewTextBoxColumn122.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122";
            this.DataGridViewTextBoxColumn122.ReadOnly = true;
            this.DataGridViewTextBoxColumn122.Visible = false;
            this.DataGridViewTextBoxColumn122.Width = 125;
            // 
            // DataGridViewTextBoxColumn123
            // 
            this.DataGridViewTextBoxColumn123.DataPropertyName = "MUser";
            this.DataGridViewTextBoxColumn123.HeaderText = "MUser";
            this.DataGridViewTextBoxColumn123.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123";
            this.DataGridViewTextBoxColumn123.ReadOnly = true;
            this.DataGridViewTextBoxColumn123.Visible = false;
            this.DataGridViewTextBoxColumn123.Width = 125;
            // 
            // DataGridViewTextBoxColumn124
            // 
            this.DataGridViewTextBoxColumn124.DataPropertyName = "MBranch";
            this.DataGridViewTextBoxColumn124.HeaderText = "MBranch";
            this.DataGridViewTextBoxColumn124.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124";
            this.DataGridViewTextBoxColumn124.ReadOnly = true;
            this.DataGridViewTextBoxColumn124.Visible = false;
            this.DataGridViewTextBoxColumn124.Width = 125;
            // 
            // DataGridViewTextBoxColumn125
            // 
            this.DataGridViewTextBoxColumn125.DataPropertyName = "MSlNo";
            DataGridViewCellStyle5.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
            this.DataGridViewTextBoxColumn125.DefaultCellStyle = DataGridViewCellStyle5;
            this.DataGridViewTextBoxColumn125.HeaderText = "SNo";
            this.DataGridViewTextBoxColumn125.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125";
            this.DataGridViewTextBoxColumn125.ReadOnly = true;
            this.DataGridViewTextBoxColumn125.Width = 125;
            // 
            // DataGridViewTextBoxColumn126
            // 
            this.DataGridViewTextBoxColumn126.AutoSizeMode = global::System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            this.DataGridViewTextBoxColumn126.DataPropertyName = "MItemName";
            this.DataGridViewTextBoxColumn126.HeaderText = "Item Name";
            this.DataGridViewTextBoxColumn126.MinimumWidth = 125;
            this.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126";
            this.DataGridViewTextBoxColumn126.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn127
            // 
            this.DataGridViewTextBoxColumn127.DataPropertyName = "MItemNameOthLang";
            DataGridViewCellStyle6.Font = new global::System.Drawing.Font("Arial", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(178)));
            this.DataGridViewTextBoxColumn127.DefaultCellStyle = DataGridViewCellStyle6;
            this.DataGridViewTextBoxColumn127.HeaderText = "Def Language";
            this.DataGridViewTextBoxColumn127.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127";
            this.DataGridViewTextBoxColumn127.ReadOnly = true;
            this.DataGridViewTextBoxColumn127.Width = 125;
            // 
            // DataGridViewTextBoxColumn128
            // 
            this.DataGridViewTextBoxColumn128.DataPropertyName = "MItemCode";
            this.DataGridViewTextBoxColumn128.HeaderText = "Item Code";
            this.DataGridViewTextBoxColumn128.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128";
            this.DataGridViewTextBoxColumn128.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn129
            // 
            this.DataGridViewTextBoxColumn129.DataPropertyName = "MBarcode";
            this.DataGridViewTextBoxColumn129.HeaderText = "Barcode";
            this.DataGridViewTextBoxColumn129.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129";
            this.DataGridViewTextBoxColumn129.ReadOnly = true;
            this.DataGridViewTextBoxColumn129.Width = 125;
            // 
            // DataGridViewTextBoxColumn130
            // 
            this.DataGridViewTextBoxColumn130.DataPropertyName = "MModeOfItem";
            this.DataGridViewTextBoxColumn130.HeaderText = "Mode";
            this.DataGridViewTextBoxColumn130.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130";
            this.DataGridViewTextBoxColumn130.ReadOnly = true;
            this.DataGridViewTextBoxColumn130.Width = 125;
            // 
            // DataGridViewTextBoxColumn131
            // 
            this.DataGridViewTextBoxColumn131.DataPropertyName = "MUnit";
            this.DataGridViewTextBoxColumn131.HeaderText = "Unit";
            this.DataGridViewTextBoxColumn131.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131";
            this.DataGridViewTextBoxColumn131.ReadOnly = true;
            this.DataGridViewTextBoxColumn131.Width = 125;
            // 
            // DataGridViewTextBoxColumn132
            // 
            this.DataGridViewTextBoxColumn132.DataPropertyName = "MCategory";
            this.DataGridViewTextBoxColumn132.HeaderText = "Category";
            this.DataGridViewTextBoxColumn132.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132";
            this.DataGridViewTextBoxColumn132.ReadOnly = true;
            this.DataGridViewTextBoxColumn132.Width = 125;
            // 
            // DataGridViewTextBoxColumn133
            // 
            this.DataGridViewTextBoxColumn133.DataPropertyName = "MManufacturer";
            this.DataGridViewTextBoxColumn133.HeaderText = "Manufacturer";
            this.DataGridViewTextBoxColumn133.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133";
            this.DataGridViewTextBoxColumn133.ReadOnly = true;
            this.DataGridViewTextBoxColumn133.Width = 125;
            // 
            // DataGridViewTextBoxColumn134
            // 
            this.DataGridViewTextBoxColumn134.DataPropertyName = "MRack";
            this.DataGridViewTextBoxColumn134.HeaderText = "Rack";
            this.DataGridViewTextBoxColumn134.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134";
            this.DataGridViewTextBoxColumn134.ReadOnly = true;
            this.DataGridViewTextBoxColumn134.Width = 125;
            // 
            // DataGridViewTextBoxColumn135
            // 
            this.DataGridViewTextBoxColumn135.DataPropertyName = "MBatchCode";
            this.DataGridViewTextBoxColumn135.HeaderText = "BatchCode";
            this.DataGridViewTextBoxColumn135.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135";
            this.DataGridViewTextBoxColumn135.ReadOnly = true;
            this.DataGridViewTextBoxColumn135.Resizable = global::System.Windows.Forms.DataGridViewTriState.True;
            this.DataGridViewTextBoxColumn135.SortMode = global::System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
            this.DataGridViewTextBoxColumn135.Width = 125;
            // 
            // DataGridViewTextBoxColumn136
            // 
            this.DataGridViewTextBoxColumn136.DataPropertyName = "MBatchExpiry";
            DataGridViewCellStyle7.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle7.Format = "d";
            DataGridViewCellStyle7.NullValue = null;
            this.DataGridViewTextBoxColumn136.DefaultCellStyle = DataGridViewCellStyle7;
            this.DataGridViewTextBoxColumn136.HeaderText = "Expiry Date";
            this.DataGridViewTextBoxColumn136.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136";
            this.DataGridViewTextBoxColumn136.ReadOnly = true;
            this.DataGridViewTextBoxColumn136.Resizable = global::System.Windows.Forms.DataGridViewTriState.True;
            this.DataGridViewTextBoxColumn136.Width = 125;
            // 
            // DataGridViewTextBoxColumn137
            // 
            this.DataGridViewTextBoxColumn137.DataPropertyName = "MTaxClass";
            this.DataGridViewTextBoxColumn137.HeaderText = "Tax Class / HSN";
            this.DataGridViewTextBoxColumn137.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137";
            this.DataGridViewTextBoxColumn137.ReadOnly = true;
            this.DataGridViewTextBoxColumn137.Width = 125;
            // 
            // DataGridViewTextBoxColumn138
            // 
            this.DataGridViewTextBoxColumn138.DataPropertyName = "MTaxPer";
            DataGridViewCellStyle8.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle8.Format = "N2";
            this.DataGridViewTextBoxColumn138.DefaultCellStyle = DataGridViewCellStyle8;
            this.DataGridViewTextBoxColumn138.HeaderText = "Tax %";
            this.DataGridViewTextBoxColumn138.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138";
            this.DataGridViewTextBoxColumn138.ReadOnly = true;
            this.DataGridViewTextBoxColumn138.Width = 125;
            // 
            // DataGridViewTextBoxColumn139
            // 
            this.DataGridViewTextBoxColumn139.DataPropertyName = "MQty";
            DataGridViewCellStyle9.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
            DataGridViewCellStyle9.Format = "N3";
            DataGridViewCellStyle9.NullValue = "0";
            this.DataGridViewTextBoxColumn139.DefaultCellStyle = DataGridViewCellStyle9;
            this.DataGridViewTextBoxColumn139.HeaderText = "Qty";
            this.DataGridViewTextBoxColumn139.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139";
            this.DataGridViewTextBoxColumn139.Width = 125;
            // 
            // DataGridViewTextBoxColumn140
            // 
            this.DataGridViewTextBoxColumn140.DataPropertyName = "MQtyIN";
            DataGridViewCellStyle10.NullValue = "0";
            this.DataGridViewTextBoxColumn140.DefaultCellStyle = DataGridViewCellStyle10;
            this.DataGridViewTextBoxColumn140.HeaderText = "QtyIN";
            this.DataGridViewTextBoxColumn140.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140";
            this.DataGridViewTextBoxColumn140.ReadOnly = true;
            this.DataGridViewTextBoxColumn140.Visible = false;
            this.DataGridViewTextBoxColumn140.Width = 125;
            // 
            // DataGridViewTextBoxColumn141
            // 
            this.DataGridViewTextBoxColumn141.DataPropertyName = "MQtyOUT";
            DataGridViewCellStyle11.NullValue = "0";
            this.DataGridViewTextBoxColumn141.DefaultCellStyle = DataGridViewCellStyle11;
            this.DataGridViewTextBoxColumn141.HeaderText = "QtyOUT";
            this.DataGridViewTextBoxColumn141.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141";
            this.DataGridViewTextBoxColumn141.ReadOnly = true;
            this.DataGridViewTextBoxColumn141.Visible = false;
            this.DataGridViewTextBoxColumn141.Width = 125;
            // 
            // DataGridViewTextBoxColumn142
            // 
            this.DataGridViewTextBoxColumn142.DataPropertyName = "MRate";
            DataGridViewCellStyle12.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle12.NullValue = null;
            this.DataGridViewTextBoxColumn142.DefaultCellStyle = DataGridViewCellStyle12;
            this.DataGridViewTextBoxColumn142.HeaderText = "Rate";
            this.DataGridViewTextBoxColumn142.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142";
            this.DataGridViewTextBoxColumn142.Width = 125;
            // 
            // DataGridViewTextBoxColumn143
            // 
            this.DataGridViewTextBoxColumn143.DataPropertyName = "MDiscountPercPerItem";
            DataGridViewCellStyle13.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle13.Format = "N2";
            this.DataGridViewTextBoxColumn143.DefaultCellStyle = DataGridViewCellStyle13;
            this.DataGridViewTextBoxColumn143.HeaderText = "Disc %";
            this.DataGridViewTextBoxColumn143.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143";
            this.DataGridViewTextBoxColumn143.Width = 125;
            // 
            // DataGridViewTextBoxColumn144
            // 
            this.DataGridViewTextBoxColumn144.DataPropertyName = "MDiscAmtPerItem";
            DataGridViewCellStyle14.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle14.Format = "N2";
            this.DataGridViewTextBoxColumn144.DefaultCellStyle = DataGridViewCellStyle14;
            this.DataGridViewTextBoxColumn144.HeaderText = "Disc Amt";
            this.DataGridViewTextBoxColumn144.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144";
            this.DataGridViewTextBoxColumn144.Width = 125;
            // 
            // DataGridViewTextBoxColumn145
            // 
            this.DataGridViewTextBoxColumn145.DataPropertyName = "MTaxableRatePerItem";
            DataGridViewCellStyle15.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle15.Format = "N2";
            this.DataGridViewTextBoxColumn145.DefaultCellStyle = DataGridViewCellStyle15;
            this.DataGridViewTextBoxColumn145.HeaderText = "Taxable Amt";
            this.DataGridViewTextBoxColumn145.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145";
            this.DataGridViewTextBoxColumn145.ReadOnly = true;
            this.DataGridViewTextBoxColumn145.Width = 125;
            // 
            // DataGridViewTextBoxColumn146
            // 
            this.DataGridViewTextBoxColumn146.DataPropertyName = "MTaxRatePerItem";
            DataGridViewCellStyle16.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle16.Format = "N2";
            this.DataGridViewTextBoxColumn146.DefaultCellStyle = DataGridViewCellStyle16;
            this.DataGridViewTextBoxColumn146.HeaderText = "Tax";
            this.DataGridViewTextBoxColumn146.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146";
            this.DataGridViewTextBoxColumn146.ReadOnly = true;
            this.DataGridViewTextBoxColumn146.Width = 125;
            // 
            // DataGridViewTextBoxColumn147
            // 
            this.DataGridViewTextBoxColumn147.DataPropertyName = "MTaxableRateWithTax";
            DataGridViewCellStyle17.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle17.Format = "N2";
            this.DataGridViewTextBoxColumn147.DefaultCellStyle = DataGridViewCellStyle17;
            this.DataGridViewTextBoxColumn147.HeaderText = "NetRate";
            this.DataGridViewTextBoxColumn147.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147";
            this.DataGridViewTextBoxColumn147.ReadOnly = true;
            this.DataGridViewTextBoxColumn147.Width = 125;
            // 
            // DataGridViewTextBoxColumn148
            // 
            this.DataGridViewTextBoxColumn148.DataPropertyName = "MSgstPer";
            DataGridViewCellStyle18.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle18.Format = "N2";
            this.DataGridViewTextBoxColumn148.DefaultCellStyle = DataGridViewCellStyle18;
            this.DataGridViewTextBoxColumn148.HeaderText = "SGST%";
            this.DataGridViewTextBoxColumn148.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148";
            this.DataGridViewTextBoxColumn148.ReadOnly = true;
            this.DataGridViewTextBoxColumn148.Width = 125;
            // 
            // DataGridViewTextBoxColumn149
            // 
            this.DataGridViewTextBoxColumn149.DataPropertyName = "MSgstAmtTotal";
            DataGridViewCellStyle19.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle19.Format = "N2";
            this.DataGridViewTextBoxColumn149.DefaultCellStyle = DataGridViewCellStyle19;
            this.DataGridViewTextBoxColumn149.HeaderText = "SGST Amt";
            this.DataGridViewTextBoxColumn149.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149";
            this.DataGridViewTextBoxColumn149.ReadOnly = true;
            this.DataGridViewTextBoxColumn149.Width = 125;
            // 
            // DataGridViewTextBoxColumn150
            // 
            this.DataGridViewTextBoxColumn150.DataPropertyName = "MCgstPer";
            DataGridViewCellStyle20.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle20.Format = "N2";
            this.DataGridViewTextBoxColumn150.DefaultCellStyle = DataGridViewCellStyle20;
            this.DataGridViewTextBoxColumn150.HeaderText = "CGST %";
            this.DataGridViewTextBoxColumn150.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150";
            this.DataGridViewTextBoxColumn150.ReadOnly = true;
            this.DataGridViewTextBoxColumn150.Width = 125;
            // 
            // DataGridViewTextBoxColumn151
            // 
            this.DataGridViewTextBoxColumn151.DataPropertyName = "MCgstAmtTotal";
            DataGridViewCellStyle21.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle21.Format = "N2";
            this.DataGridViewTextBoxColumn151.DefaultCellStyle = DataGridViewCellStyle21;
            this.DataGridViewTextBoxColumn151.HeaderText = "CGST Amt";
            this.DataGridViewTextBoxColumn151.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151";
            this.DataGridViewTextBoxColumn151.ReadOnly = true;
            this.DataGridViewTextBoxColumn151.Width = 125;
            // 
            // DataGridViewTextBoxColumn152
            // 
            this.DataGridViewTextBoxColumn152.DataPropertyName = "MIGstPer";
            DataGridViewCellStyle22.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle22.Format = "N2";
            this.DataGridViewTextBoxColumn152.DefaultCellStyle = DataGridViewCellStyle22;
            this.DataGridViewTextBoxColumn152.HeaderText = "IGST %";
            this.DataGridViewTextBoxColumn152.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152";
            this.DataGridViewTextBoxColumn152.ReadOnly = true;
            this.DataGridViewTextBoxColumn152.Width = 125;
            // 
            // DataGridViewTextBoxColumn153
            // 
            this.DataGridViewTextBoxColumn153.DataPropertyName = "MIgstAmtTotal";
            DataGridViewCellStyle23.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle23.Format = "N2";
            this.DataGridViewTextBoxColumn153.DefaultCellStyle = DataGridViewCellStyle23;
            this.DataGridViewTextBoxColumn153.HeaderText = "IGST Amt";
            this.DataGridViewTextBoxColumn153.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153";
            this.DataGridViewTextBoxColumn153.ReadOnly = true;
            this.DataGridViewTextBoxColumn153.Width = 125;
            // 
            // DataGridViewTextBoxColumn154
            // 
            this.DataGridViewTextBoxColumn154.DataPropertyName = "MCessPer";
            DataGridViewCellStyle24.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle24.Format = "N2";
            this.DataGridViewTextBoxColumn154.DefaultCellStyle = DataGridViewCellStyle24;
            this.DataGridViewTextBoxColumn154.HeaderText = "CESS %";
            this.DataGridViewTextBoxColumn154.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154";
            this.DataGridViewTextBoxColumn154.ReadOnly = true;
            this.DataGridViewTextBoxColumn154.Width = 125;
            // 
            // DataGridViewTextBoxColumn155
            // 
            this.DataGridViewTextBoxColumn155.DataPropertyName = "MCessAmtTotal";
            DataGridViewCellStyle25.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle25.Format = "N2";
            this.DataGridViewTextBoxColumn155.DefaultCellStyle = DataGridViewCellStyle25;
            this.DataGridViewTextBoxColumn155.HeaderText = "CESS Amt";
            this.DataGridViewTextBoxColumn155.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155";
            this.DataGridViewTextBoxColumn155.ReadOnly = true;
            this.DataGridViewTextBoxColumn155.Width = 125;
            // 
            // DataGridViewTextBoxColumn156
            // 
            this.DataGridViewTextBoxColumn156.DataPropertyName = "MGrandTotal";
            DataGridViewCellStyle26.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle26.Format = "N2";
            this.DataGridViewTextBoxColumn156.DefaultCellStyle = DataGridViewCellStyle26;
            this.DataGridViewTextBoxColumn156.HeaderText = "Total - Excl TAX";
            this.DataGridViewTextBoxColumn156.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156";
            this.DataGridViewTextBoxColumn156.Width = 125;
            // 
            // DataGridViewTextBoxColumn157
            // 
            this.DataGridViewTextBoxColumn157.DataPropertyName = "MDiscountTotal";
            DataGridViewCellStyle27.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle27.Format = "N2";
            this.DataGridViewTextBoxColumn157.DefaultCellStyle = DataGridViewCellStyle27;
            this.DataGridViewTextBoxColumn157.HeaderText = "Disc Total";
            this.DataGridViewTextBoxColumn157.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157";
            this.DataGridViewTextBoxColumn157.Width = 125;
            // 
            // DataGridViewTextBoxColumn158
            // 
            this.DataGridViewTextBoxColumn158.DataPropertyName = "MTaxableTotal";
            DataGridViewCellStyle28.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle28.Format = "N2";
            this.DataGridViewTextBoxColumn158.DefaultCellStyle = DataGridViewCellStyle28;
            this.DataGridViewTextBoxColumn158.HeaderText = "Taxable Total";
            this.DataGridViewTextBoxColumn158.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158";
            this.DataGridViewTextBoxColumn158.ReadOnly = true;
            this.DataGridViewTextBoxColumn158.Width = 125;
            // 
            // DataGridViewTextBoxColumn159
            // 
            this.DataGridViewTextBoxColumn159.DataPropertyName = "MTaxTotal";
            DataGridViewCellStyle29.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle29.Format = "N2";
            this.DataGridViewTextBoxColumn159.DefaultCellStyle = DataGridViewCellStyle29;
            this.DataGridViewTextBoxColumn159.HeaderText = "Tax Total";
            this.DataGridViewTextBoxColumn159.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159";
            this.DataGridViewTextBoxColumn159.ReadOnly = true;
            this.DataGridViewTextBoxColumn159.Width = 125;
            // 
            // DataGridViewTextBoxColumn160
            // 
            this.DataGridViewTextBoxColumn160.DataPropertyName = "MNetTotal";
            DataGridViewCellStyle30.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle30.Format = "N2";
            this.DataGridViewTextBoxColumn160.DefaultCellStyle = DataGridViewCellStyle30;
            this.DataGridViewTextBoxColumn160.HeaderText = "Total - Incl TAX";
            this.DataGridViewTextBoxColumn160.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160";
            this.DataGridViewTextBoxColumn160.Width = 125;
            // 
            // DataGridViewTextBoxColumn161
            // 
            this.DataGridViewTextBoxColumn161.DataPropertyName = "MCostRate";
            DataGridViewCellStyle31.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle31.Format = "N2";
            DataGridViewCellStyle31.NullValue = null;
            this.DataGridViewTextBoxColumn161.DefaultCellStyle = DataGridViewCellStyle31;
            this.DataGridViewTextBoxColumn161.HeaderText = "Cost Price";
            this.DataGridViewTextBoxColumn161.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161";
            this.DataGridViewTextBoxColumn161.ReadOnly = true;
            this.DataGridViewTextBoxColumn161.Width = 125;
            // 
            // DataGridViewTextBoxColumn162
            // 
            this.DataGridViewTextBoxColumn162.DataPropertyName = "MSalesRate";
            DataGridViewCellStyle32.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle32.Format = "N2";
            this.DataGridViewTextBoxColumn162.DefaultCellStyle = DataGridViewCellStyle32;
            this.DataGridViewTextBoxColumn162.HeaderText = "MSalesRate";
            this.DataGridViewTextBoxColumn162.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162";
            this.DataGridViewTextBoxColumn162.ReadOnly = true;
            this.DataGridViewTextBoxColumn162.Visible = false;
            this.DataGridViewTextBoxColumn162.Width = 125;
            // 
            // DataGridViewTextBoxColumn163
            // 
            this.DataGridViewTextBoxColumn163.DataPropertyName = "MWholeSaleRate";
            DataGridViewCellStyle33.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle33.Format = "N2";
            this.DataGridViewTextBoxColumn163.DefaultCellStyle = DataGridViewCellStyle33;
            this.DataGridViewTextBoxColumn163.HeaderText = "MWholeSaleRate";
            this.DataGridViewTextBoxColumn163.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163";
            this.DataGridViewTextBoxColumn163.ReadOnly = true;
            this.DataGridViewTextBoxColumn163.Visible = false;
            this.DataGridViewTextBoxColumn163.Width = 125;
            // 
            // DataGridViewTextBoxColumn164
            // 
            this.DataGridViewTextBoxColumn164.DataPropertyName = "MMrpRate";
            DataGridViewCellStyle34.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle34.Format = "N2";
            this.DataGridViewTextBoxColumn164.DefaultCellStyle = DataGridViewCellStyle34;
            this.DataGridViewTextBoxColumn164.HeaderText = "MMrpRate";
            this.DataGridViewTextBoxColumn164.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164";
            this.DataGridViewTextBoxColumn164.ReadOnly = true;
            this.DataGridViewTextBoxColumn164.Visible = false;
            this.DataGridViewTextBoxColumn164.Width = 125;
            // 
            // DataGridViewTextBoxColumn165
            // 
            this.DataGridViewTextBoxColumn165.DataPropertyName = "MProfitPerQty";
            DataGridViewCellStyle35.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle35.Format = "N2";
            this.DataGridViewTextBoxColumn165.DefaultCellStyle = DataGridViewCellStyle35;
            this.DataGridViewTextBoxColumn165.HeaderText = "MProfitPerQty";
            this.DataGridViewTextBoxColumn165.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165";
            this.DataGridViewTextBoxColumn165.ReadOnly = true;
            this.DataGridViewTextBoxColumn165.Visible = false;
            this.DataGridViewTextBoxColumn165.Width = 125;
            // 
            // DataGridViewTextBoxColumn166
            // 
            this.DataGridViewTextBoxColumn166.DataPropertyName = "MProfitTotal";
            DataGridViewCellStyle36.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle36.Format = "N2";
            this.DataGridViewTextBoxColumn166.DefaultCellStyle = DataGridViewCellStyle36;
            this.DataGridViewTextBoxColumn166.HeaderText = "MProfitTotal";
            this.DataGridViewTextBoxColumn166.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166";
            this.DataGridViewTextBoxColumn166.ReadOnly = true;
            this.DataGridViewTextBoxColumn166.Visible = false;
            this.DataGridViewTextBoxColumn166.Width = 125;
            // 
            // DataGridViewTextBoxColumn167
            // 
            this.DataGridViewTextBoxColumn167.DataPropertyName = "MLineDescription";
            DataGridViewCellStyle37.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle37.Format = "N2";
            this.DataGridViewTextBoxColumn167.DefaultCellStyle = DataGridViewCellStyle37;
            this.DataGridViewTextBoxColumn167.HeaderText = "IMEI/Serial/Description";
            this.DataGridViewTextBoxColumn167.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167";
            this.DataGridViewTextBoxColumn167.ReadOnly = true;
            this.DataGridViewTextBoxColumn167.Resizable = global::System.Windows.Forms.DataGridViewTriState.True;
            this.DataGridViewTextBoxColumn167.SortMode = global::System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
            this.DataGridViewTextBoxColumn167.Width = 125;
            // 
            // DataGridViewTextBoxColumn168
            // 
            this.DataGridViewTextBoxColumn168.DataPropertyName = "MProcessingStatus";
            DataGridViewCellStyle38.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle38.Format = "N2";
            this.DataGridViewTextBoxColumn168.DefaultCellStyle = DataGridViewCellStyle38;
            this.DataGridViewTextBoxColumn168.HeaderText = "MProcessingStatus";
            this.DataGridViewTextBoxColumn168.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168";
            this.DataGridViewTextBoxColumn168.ReadOnly = true;
            this.DataGridViewTextBoxColumn168.Visible = false;
            this.DataGridViewTextBoxColumn168.Width = 125;
            // 
            // MBatchStatus
            // 
            this.MBatchStatus.DataPropertyName = "MBatchStatus";
            this.MBatchStatus.HeaderText = "MBatchStatus";
            this.MBatchStatus.MinimumWidth = 6;
            this.MBatchStatus.Name = "MBatchStatus";
            this.MBatchStatus.ReadOnly = true;
            this.MBatchStatus.Visible = false;
            this.MBatchStatus.Width = 125;
            // 
            // MUnitConvStatus
            // 
            this.MUnitConvStatus.DataPropertyName = "MUnitConvStatus";
            this.MUnitConvStatus.HeaderText = "MUnitConvStatus";
            this.MUnitConvStatus.MinimumWidth = 6;
            this.MUnitConvStatus.Name = "MUnitConvStatus";
            this.MUnitConvStatus.ReadOnly = true;
            this.MUnitConvStatus.Visible = false;
            this.MUnitConvStatus.Width = 125;
            // 
            // MDestinationBranch
            // 
            this.MDestinationBranch.DataPropertyName = "MDestinationBranch";
            this.MDestinationBranch.HeaderText = "MDestinationBranch";
            this.MDestinationBranch.MinimumWidth = 6;
            this.MDestinationBranch.Name = "MDestinationBranch";
            this.MDestinationBranch.ReadOnly = true;
            this.MDestinationBranch.Visible = false;
            this.MDestinationBranch.Width = 125;
            // 
            // MTransactionBranch
            // 
            this.MTransactionBranch.DataPropertyName = "MTransactionBranch";
            this.MTransactionBranch.HeaderText = "MTransactionBranch";
            this.MTransactionBranch.MinimumWidth = 6;
            this.MTransactionBranch.Name = "MTransactionBranch";
            this.MTransactionBranch.ReadOnly = true;
            this.MTransactionBranch.Visible = false;
            this.MTransactionBranch.Width = 125;
            // 
            // MProcessStatus
            // 
            this.MProcessStatus.DataPropertyName = "MProcessStatus";
            this.MProcessStatus.HeaderText = "MProcessStatus";
            this.MProcessStatus.MinimumWidth = 6;
            this.MProcessStatus.Name = "MProcessStatus";
            this.MProcessStatus.ReadOnly = true;
            this.MProcessStatus.Visible = false;
            this.MProcessStatus.Width = 125;
            // 
            // MBatchPackingDt
            // 
            this.MBatchPackingDt.DataPropertyName = "MBatchPackingDt";
            this.MBatchPackingDt.HeaderText = "MBatchPackingDt";
            this.MBatchPackingDt.MinimumWidth = 6;
            this.MBatchPackingDt.Name = "MBatchPackingDt";
            this.MBatchPackingDt.ReadOnly = true;
            this.MBatchPackingDt.Visible = false;
            this.MBatchPackingDt.Width = 125;
            // 
            // MItemDescription
            // 
            this.MItemDescription.DataPropertyName = "MItemDescription";
            this.MItemDescription.HeaderText = "ItemDescription";
            this.MItemDescription.MinimumWidth = 6;
            this.MItemDescription.Name = "MItemDescription";
            this.MItemDescription.Width = 125;
            // 
            // MImportingReference
            // 
            this.MImportingReference.DataPropertyName = "MImportingReference";
            this.MImportingReference.HeaderText = "ImportingReference";
            this.MImportingReference.MinimumWidth = 6;
            this.MImportingReference.Name = "MImportingReference";
            this.MImportingReference.Width = 125;
            // 
            // MPartyItemReference
            // 
            this.MPartyItemReference.DataPropertyName = "MPartyItemReference";
            this.MPartyItemReference.HeaderText = "PartyItemReference";
            this.MPartyItemReference.MinimumWidth = 6;
            this.MPartyItemReference.Name = "MPartyItemReference";
            this.MPartyItemReference.Width = 125;
            // 
            // MWarranty
            // 
            this.MWarranty.DataPropertyName = "MWarranty";
            this.MWarranty.HeaderText = "Warranty";
            this.MWarranty.MinimumWidth = 6;
            this.MWarranty.Name = "MWarranty";
            this.MWarranty.Width = 125;
            // 
            // MCountryOfOrigin
            // 
            this.MCountryOfOrigin.DataPropertyName = "MCountryOfOrigin";
            this.MCountryOfOrigin.HeaderText = "CountryOfOrigin";
            this.MCountryOfOrigin.MinimumWidth = 6;
            this.MCountryOfOrigin.Name = "MCountryOfOrigin";
            this.MCountryOfOrigin.ReadOnly = true;
            this.MCountryOfOrigin.Width = 125;
            // 
            // MCustomize1
            // 
            this.MCustomize1.DataPropertyName = "MCustomize1";
            this.MCustomize1.HeaderText = "Customize1";
            this.MCustomize1.MinimumWidth = 6;
            this.MCustomize1.Name = "MCustomize1";
            this.MCustomize1.Width = 125;
            // 
            // MCustomize2
            // 
            this.MCustomize2.DataPropertyName = "MCustomize2";
            this.MCustomize2.HeaderText = "Customize2";
            this.MCustomize2.MinimumWidth = 6;
            this.MCustomize2.Name = "MCustomize2";
            this.MCustomize2.Width = 125;
            // 
            // MCustomize3
            // 
            this.MCustomize3.DataPropertyName = "MCustomize3";
            this.MCustomize3.HeaderText = "Customize3";
            this.MCustomize3.MinimumWidth = 6;
            this.MCustomize3.Name = "MCustomize3";
            this.MCustomize3.Width = 125;
            // 
            // MImportVoucher
            // 
            this.MImportVoucher.DataPropertyName = "MImportVoucher";
            this.MImportVoucher.HeaderText = "MImportVoucher";
            this.MImportVoucher.MinimumWidth = 6;
            this.MImportVoucher.Name = "MImportVoucher";
            this.MImportVoucher.Visible = false;
            this.MImportVoucher.Width = 125;
            // 
            // MImportVoucherNo
            // 
            this.MImportVoucherNo.DataPropertyName = "MImportVoucherNo";
            this.MImportVoucherNo.HeaderText = "MImportVoucherNo";
            this.MImportVoucherNo.MinimumWidth = 6;
            this.MImportVoucherNo.Name = "MImportVoucherNo";
            this.MImportVoucherNo.Visible = false;
            this.MImportVoucherNo.Width = 125;
            // 
            // MImportVoucherReference
            // 
            this.MImportVoucherReference.DataPropertyName = "MImportVoucherReference";
            this.MImportVoucherReference.HeaderText = "MImportVoucherReference";
            this.MImportVoucherReference.MinimumWidth = 6;
            this.MImportVoucherReference.Name = "MImportVoucherReference";
            this.MImportVoucherReference.Visible = false;
            this.MImportVoucherReference.Width = 125;
            // 
            // MImportVoucherDate
            // 
            this.MImportVoucherDate.DataPropertyName = "MImportVoucherDate";
            this.MImportVoucherDate.HeaderText = "MImportVoucherDate";
            this.MImportVoucherDate.MinimumWidth = 6;
            this.MImportVoucherDate.Name = "MImportVoucherDate";
            this.MImportVoucherDate.Visible = false;
            this.MImportVoucherDate.Width = 125;
            // 
            // MStkLocation
            // 
            this.MStkLocation.DataPropertyName = "MStkLocation";
            this.MStkLocation.HeaderText = "Stock Location";
            this.MStkLocation.MinimumWidth = 6;
            this.MStkLocation.Name = "MStkLocation";
            this.MStkLocation.ReadOnly = true;
            this.MStkLocation.Resizable = global::System.Windows.Forms.DataGridViewTriState.True;
            this.MStkLocation.SortMode = global::System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
            this.MStkLocation.Width = 125;
            // 
            // MProjectRef
            // 
            this.MProjectRef.DataPropertyName = "MProjectRef";
            this.MProjectRef.HeaderText = "MProjectRef";
            this.MProjectRef.MinimumWidth = 6;
            this.MProjectRef.Name = "MProjectRef";
            this.MProjectRef.Visible = false;
            this.MProjectRef.Width = 125;
            // 
            // MArea
            // 
            this.MArea.DataPropertyName = "MArea";
            this.MArea.HeaderText = "MArea";
            this.MArea.MinimumWidth = 6;
            this.MArea.Name = "MArea";
            this.MArea.Visible = false;
            this.MArea.Width = 125;
            // 
            // MTotalCost
            // 
            this.MTotalCost.DataPropertyName = "MTotalCost";
            this.MTotalCost.HeaderText = "MTotalCost";
            this.MTotalCost.MinimumWidth = 6;
            this.MTotalCost.Name = "MTotalCost";
            this.MTotalCost.Visible = false;
            this.MTotalCost.Width = 125;
            // 
            // MTAXCatShortNo
            // 
            this.MTAXCatShortNo.DataPropertyName = "MTAXCatShortNo";
            this.MTAXCatShortNo.HeaderText = "MTAXCatShortNo";
            this.MTAXCatShortNo.MinimumWidth = 6;
            this.MTAXCatShortNo.Name = "MTAXCatShortNo";
            this.MTAXCatShortNo.Visible = false;
            this.MTAXCatShortNo.Width = 125;
            // 
            // MRateExtraAddDivided
            // 
            this.MRateExtraAddDivided.DataPropertyName = "MRateExtraAddDivided";
            DataGridViewCellStyle39.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.MRateExtraAddDivided.DefaultCellStyle = DataGridViewCellStyle39;
            this.MRateExtraAddDivided.HeaderText = "ExtraAcc Divided";
            this.MRateExtraAddDivided.MinimumWidth = 6;
            this.MRateExtraAddDivided.Name = "MRateExtraAddDivided";
            this.MRateExtraAddDivided.ReadOnly = true;
            this.MRateExtraAddDivided.Visible = false;
            this.MRateExtraAddDivided.Width = 125;
            // 
            // MTotalLandingCost
            // 
            this.MTotalLandingCost.DataPropertyName = "MTotalLandingCost";
            DataGridViewCellStyle40.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.TopRight;
            this.MTotalLandingCost.DefaultCellStyle = DataGridViewCellStyle40;
            this.MTotalLandingCost.HeaderText = "Total Incl Landing Cost";
            this.MTotalLandingCost.MinimumWidth = 6;
            this.MTotalLandingCost.Name = "MTotalLandingCost";
            this.MTotalLandingCost.ReadOnly = true;
            this.MTotalLandingCost.Visible = false;
            this.MTotalLandingCost.Width = 125;
            // 
            // MLandingCostPerUnit
            // 
            this.MLandingCostPerUnit.DataPropertyName = "MLandingCostPerUnit";
            DataGridViewCellStyle41.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.MLandingCostPerUnit.DefaultCellStyle = DataGridViewCellStyle41;
            this.MLandingCostPerUnit.HeaderText = "Landing Cost Per Unit";
            this.MLandingCostPerUnit.MinimumWidth = 6;
            this.MLandingCostPerUnit.Name = "MLandingCostPerUnit";
            this.MLandingCostPerUnit.ReadOnly = true;
            this.MLandingCostPerUnit.Visible = false;
            this.MLandingCostPerUnit.Width = 125;
            // 
            // MPartyState
            // 
            this.MPartyState.DataPropertyName = "MPartyState";
            this.MPartyState.HeaderText = "MPartyState";
            this.MPartyState.MinimumWidth = 6;
            this.MPartyState.Name = "MPartyState";
            this.MPartyState.Visible = false;
            this.MPartyState.Width = 125;
            // 
            // MPartyStateCode
            // 
            this.MPartyStateCode.DataPropertyName = "MPartyStateCode";
            this.MPartyStateCode.HeaderText = "MPartyStateCode";
            this.MPartyStateCode.MinimumWidth = 6;
            this.MPartyStateCode.Name = "MPartyStateCode";
            this.MPartyStateCode.Visible = false;
            this.MPartyStateCode.Width = 125;
            // 
            // MGSTTransactonType
            // 
            this.MGSTTransactonType.DataPropertyName = "MGSTTransactonType";
            this.MGSTTransactonType.HeaderText = "MGSTTransactonType";
            this.MGSTTransactonType.MinimumWidth = 6;
            this.MGSTTransactonType.Name = "MGSTTransactonType";
            this.MGSTTransactonType.Visible = false;
            this.MGSTTransactonType.Width = 125;
            // 
            // MGSTBusinessType
            // 
            this.MGSTBusinessType.DataPropertyName = "MGSTBusinessType";
            this.MGSTBusinessType.HeaderText = "MGSTBusinessType";
            this.MGSTBusinessType.MinimumWidth = 6;
            this.MGSTBusinessType.Name = "MGSTBusinessType";
            this.MGSTBusinessType.Visible = false;
            this.MGSTBusinessType.Width = 125;
            // 
            // MConvCurrencyNM
            // 
            this.MConvCurrencyNM.DataPropertyName = "MConvCurrencyNM";
            DataGridViewCellStyle42.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            this.MConvCurrencyNM.DefaultCellStyle = DataGridViewCellStyle42;
            this.MConvCurrencyNM.HeaderText = "Currency";
            this.MConvCurrencyNM.Name = "MConvCurrencyNM";
            this.MConvCurrencyNM.ReadOnly = true;
            this.MConvCurrencyNM.Visible = false;
            // 
            // MConvCurrencyRate
            // 
            this.MConvCurrencyRate.DataPropertyName = "MConvCurrencyRate";
            DataGridViewCellStyle43.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.MConvCurrencyRate.DefaultCellStyle = DataGridViewCellStyle43;
            this.MConvCurrencyRate.HeaderText = "CurrencyRate";
            this.MConvCurrencyRate.Name = "MConvCurrencyRate";
            this.MConvCurrencyRate.ReadOnly = true;
            this.MConvCurrencyRate.Visible = false;
            // 
            // MConvItemRate
            // 
            this.MConvItemRate.DataPropertyName = "MConvItemRate";
            DataGridViewCellStyle44.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle44.Format = "N2";
            this.MConvItemRate.DefaultCellStyle = DataGridViewCellStyle44;
            this.MConvItemRate.HeaderText = "Rate";
            this.MConvItemRate.Name = "MConvItemRate";
            this.MConvItemRate.ReadOnly = true;
            this.MConvItemRate.Visible = false;
            // 
            // MConvPriceTotal
            // 
            this.MConvPriceTotal.DataPropertyName = "MConvPriceTotal";
            DataGridViewCellStyle45.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle45.Format = "N2";
            this.MConvPriceTotal.DefaultCellStyle = DataGridViewCellStyle45;
            this.MConvPriceTotal.HeaderText = "Price";
            this.MConvPriceTotal.Name = "MConvPriceTotal";
            this.MConvPriceTotal.ReadOnly = true;
            this.MConvPriceTotal.Visible = false;
            // 
            // MConvDiscTotal
            // 
            this.MConvDiscTotal.DataPropertyName = "MConvDiscTotal";
            DataGridViewCellStyle46.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle46.Format = "N2";
            this.MConvDiscTotal.DefaultCellStyle = DataGridViewCellStyle46;
            this.MConvDiscTotal.HeaderText = "Discount";
            this.MConvDiscTotal.Name = "MConvDiscTotal";
            this.MConvDiscTotal.ReadOnly = true;
            this.MConvDiscTotal.Visible = false;
            // 
            // MConvNetPrice
            // 
            this.MConvNetPrice.DataPropertyName = "MConvNetPrice";
            DataGridViewCellStyle47.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle47.Format = "N2";
            this.MConvNetPrice.DefaultCellStyle = DataGridViewCellStyle47;
            this.MConvNetPrice.HeaderText = "NetPrice";
            this.MConvNetPrice.Name = "MConvNetPrice";
            this.MConvNetPrice.ReadOnly = true;
            this.MConvNetPrice.Visible = false;
            // 
            // MConvTaxTotal
            // 
            this.MConvTaxTotal.DataPropertyName = "MConvTaxTotal";
            DataGridViewCellStyle48.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle48.Format = "N2";
            this.MConvTaxTotal.DefaultCellStyle = DataGridViewCellStyle48;
            this.MConvTaxTotal.HeaderText = "Tax";
            this.MConvTaxTotal.Name = "MConvTaxTotal";
            this.MConvTaxTotal.ReadOnly = true;
            this.MConvTaxTotal.Visible = false;
            // 
            // MConvNetTotal
            // 
            this.MConvNetTotal.DataPropertyName = "MConvNetTotal";
            DataGridViewCellStyle49.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle49.Format = "N2";
            this.MConvNetTotal.DefaultCellStyle = DataGridViewCellStyle49;
            this.MConvNetTotal.HeaderText = "NetTotal";
            this.MConvNetTotal.Name = "MConvNetTotal";
            this.MConvNetTotal.ReadOnly = true;
            this.MConvNetTotal.Visible = false;
            // 
            // MUpdRetaiPricePer
            // 
            this.MUpdRetaiPricePer.DataPropertyName = "MUpdRetaiPricePer";
            DataGridViewCellStyle50.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.MUpdRetaiPricePer.DefaultCellStyle = DataGridViewCellStyle50;
            this.MUpdRetaiPricePer.HeaderText = "Retail %";
            this.MUpdRetaiPricePer.Name = "MUpdRetaiPricePer";
            // 
            // MUpdRetaiPriceAmt
            // 
            this.MUpdRetaiPriceAmt.DataPropertyName = "MUpdRetaiPriceAmt";
            DataGridViewCellStyle51.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.MUpdRetaiPriceAmt.DefaultCellStyle = DataGridViewCellStyle51;
            this.MUpdRetaiPriceAmt.HeaderText = "Retail Amt";
            this.MUpdRetaiPriceAmt.Name = "MUpdRetaiPriceAmt";
            // 
            // MUpdWholesalePricePer
            // 
            this.MUpdWholesalePricePer.DataPropertyName = "MUpdWholesalePricePer";
            DataGridViewCellStyle52.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.MUpdWholesalePricePer.DefaultCellStyle = DataGridViewCellStyle52;
            this.MUpdWholesalePricePer.HeaderText = "WholeSale %";
            this.MUpdWholesalePricePer.Name = "MUpdWholesalePricePer";
            // 
            // MUpdWholesalePriceAmt
            // 
            this.MUpdWholesalePriceAmt.DataPropertyName = "MUpdWholesalePriceAmt";
            DataGridViewCellStyle53.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.MUpdWholesalePriceAmt.DefaultCellStyle = DataGridViewCellStyle53;
            this.MUpdWholesalePriceAmt.HeaderText = "Wholesale Amt";
            this.MUpdWholesalePriceAmt.Name = "MUpdWholesalePriceAmt";
            // 
            // MUpdMRPPer
            // 
            this.MUpdMRPPer.DataPropertyName = "MUpdMRPPer";
            DataGridViewCellStyle54.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.MUpdMRPPer.DefaultCellStyle = DataGridViewCellStyle54;
            this.MUpdMRPPer.HeaderText = "MRP %";
            this.MUpdMRPPer.Name = "MUpdMRPPer";
            // 
            // MUpdMRPAmt
            // 
            this.MUpdMRPAmt.DataPropertyName = "MUpdMRPAmt";
            DataGridViewCellStyle55.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.MUpdMRPAmt.DefaultCellStyle = DataGridViewCellStyle55;
            this.MUpdMRPAmt.HeaderText = "MRP Amt";
            this.MUpdMRPAmt.Name = "MUpdMRPAmt";
            // 
            // MSection
            // 
            this.MSection.DataPropertyName = "MSection";
            this.MSection.HeaderText = "MSection";
            this.MSection.Name = "MSection";
            this.MSection.Visible = false;
            // 
            // MServiceReminder
            // 
            this.MServiceReminder.DataPropertyName = "MServiceReminder";
            this.MServiceReminder.HeaderText = "MServiceReminder";
            this.MServiceReminder.Name = "MServiceReminder";
            this.MServiceReminder.Visible = false;
            // 
            // MServiceRemindDays
            // 
            this.MServiceRemindDays.DataPropertyName = "MServiceRemindDays";
            this.MServiceRemindDays.HeaderText = "MServiceRemindDays";
            this.MServiceRemindDays.Name = "MServiceRemindDays";
            this.MServiceRemindDays.Visible = false;
            // 
            // MServiceDueDate
            // 
            this.MServiceDueDate.DataPropertyName = "MServiceDueDate";
            this.MServiceDueDate.HeaderText = "MServiceDueDate";
            this.MServiceDueDate.Name = "MServiceDueDate";
            this.MServiceDueDate.Visible = false;
            // 
            // MDueTittle
            // 
            this.MDueTittle.DataPropertyName = "MDueTittle";
            this.MDueTittle.HeaderText = "MDueTittle";
            this.MDueTittle.Name = "MDueTittle";
            this.MDueTittle.Visible = false;
            // 
            // MNonTaxableValue
            // 
            this.MNonTaxableValue.DataPropertyName = "MNonTaxableValue";
            this.MNonTaxableValue.HeaderText = "MNonTaxableValue";
            this.MNonTaxableValue.Name = "MNonTaxableValue";
            this.MNonTaxableValue.ReadOnly = true;
            this.MNonTaxableValue.Visible = false;
            // 
            // MOrderType
            // 
            this.MOrderType.DataPropertyName = "MOrderType";
            this.MOrderType.HeaderText = "MOrderType";
            this.MOrderType.Name = "MOrderType";
            this.MOrderType.Visible = false;
            // 
            // DataGridViewTextBoxColumn474
            // 
            this.DataGridViewTextBoxColumn474.DataPropertyName = "MSOrderRef";
            this.DataGridViewTextBoxColumn474.HeaderText = "MSOrderRef";
            this.DataGridViewTextBoxColumn474.Name = "DataGridViewTextBoxColumn474";
            this.DataGridViewTextBoxColumn474.Visible = false;
            // 
            // MProfitPer
            // 
            this.MProfitPer.DataPropertyName = "MProfitPer";
            this.MProfitPer.HeaderText = "MProfitPer";
            this.MProfitPer.Name = "MProfitPer";
            this.MProfitPer.ReadOnly = true;
            this.MProfitPer.Visible = false;
            // 
            // MFreeQty
            // 
            this.MFreeQty.DataPropertyName = "MFreeQty";
            DataGridViewCellStyle56.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle56.Format = "n2";
            this.MFreeQty.DefaultCellStyle = DataGridViewCellStyle56;
            this.MFreeQty.HeaderText = "Free Qty";
            this.MFreeQty.Name = "MFreeQty";
            this.MFreeQty.Width = 80;
            // 
            // MFreeAmt
            // 
            this.MFreeAmt.DataPropertyName = "MFreeAmt";
            DataGridViewCellStyle57.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle57.Format = "n2";
            this.MFreeAmt.DefaultCellStyle = DataGridViewCellStyle57;
            this.MFreeAmt.HeaderText = "Free Amt";
            this.MFreeAmt.Name = "MFreeAmt";
            this.MFreeAmt.ReadOnly = true;
            // 
            // MFreePandL
            // 
            this.MFreePandL.DataPropertyName = "MFreePandL";
            this.MFreePandL.HeaderText = "MFreePandL";
            this.MFreePandL.Name = "MFreePandL";
            this.MFreePandL.Visible = false;
            // 
            // MCountedQty
            // 
            this.MCountedQty.DataPropertyName = "MCountedQty";
            DataGridViewCellStyle58.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle58.Format = "n2";
            this.MCountedQty.DefaultCellStyle = DataGridViewCellStyle58;
            this.MCountedQty.HeaderText = "Counted Qty";
            this.MCountedQty.Name = "MCountedQty";
            this.MCountedQty.Visible = false;
            // 
            // MNetCosting
            // 
            this.MNetCosting.DataPropertyName = "MNetCosting";
            this.MNetCosting.HeaderText = "MNetCosting";
            this.MNetCosting.Name = "MNetCosting";
            this.MNetCosting.ReadOnly = true;
            this.MNetCosting.Visible = false;
            // 
            // MCoxtPlusTax
            // 
            this.MCoxtPlusTax.DataPropertyName = "MCoxtPlusTax";
            DataGridViewCellStyle59.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle59.Format = "N2";
            this.MCoxtPlusTax.DefaultCellStyle = DataGridViewCellStyle59;
            this.MCoxtPlusTax.HeaderText = "Cos+Tax";
            this.MCoxtPlusTax.Name = "MCoxtPlusTax";
            // 
            // MOrderID
            // 
            this.MOrderID.DataPropertyName = "MOrderID";
            this.MOrderID.HeaderText = "MOrderID";
            this.MOrderID.Name = "MOrderID";
            this.MOrderID.Visible = false;
            // 
            // MPrint
            // 
            this.MPrint.DataPropertyName = "MPrint";
            this.MPrint.FalseValue = "No";
            this.MPrint.HeaderText = "Print";
            this.MPrint.Name = "MPrint";
            this.MPrint.Resizable = global::System.Windows.Forms.DataGridViewTriState.True;
            this.MPrint.SortMode = global::System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
            this.MPrint.TrueValue = "Yes";
            this.MPrint.Width = 50;
            // 
            // MKOTPass
            // 
            this.MKOTPass.DataPropertyName = "MKOTPass";
            this.MKOTPass.FalseValue = "No";
            this.MKOTPass.HeaderText = "KOT";
            this.MKOTPass.Name = "MKOTPass";
            this.MKOTPass.Resizable = global::System.Windows.Forms.DataGridViewTriState.True;
            this.MKOTPass.SortMode = global::System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
            this.MKOTPass.TrueValue = "Yes";
            this.MKOTPass.Width = 50;
            // 
            // MRebatePer
            // 
            this.MRebatePer.DataPropertyName = "MRebatePer";
            this.MRebatePer.HeaderText = "MRebatePer";
            this.MRebatePer.Name = "MRebatePer";
            this.MRebatePer.Visible = false;
            // 
            // MRebateAmt
            // 
            this.MRebateAmt.DataPropertyName = "MRebateAmt";
            this.MRebateAmt.HeaderText = "MRebateAmt";
            this.MRebateAmt.Name = "MRebateAmt";
            this.MRebateAmt.Visible = false;
            // 
            // MRebateSupplier
            // 
            this.MRebateSupplier.DataPropertyName = "MRebateSupplier";
            this.MRebateSupplier.HeaderText = "MRebateSupplier";
            this.MRebateSupplier.Name = "MRebateSupplier";
            this.MRebateSupplier.Visible = false;
            // 
            // MLastCost
            // 
            this.MLastCost.DataPropertyName = "MLastCost";
            DataGridViewCellStyle60.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle60.Format = "N3";
            this.MLastCost.DefaultCellStyle = DataGridViewCellStyle60;
            this.MLastCost.HeaderText = "LastCost";
            this.MLastCost.Name = "MLastCost";
            this.MLastCost.ReadOnly = true;
            this.MLastCost.Width = 60;
            // 
            // MLastCostTotal
            // 
            this.MLastCostTotal.DataPropertyName = "MLastCostTotal";
            this.MLastCostTotal.HeaderText = "MLastCostTotal";
            this.MLastCostTotal.Name = "MLastCostTotal";
            this.MLastCostTotal.Visible = false;
            // 
            // MAverageCost
            // 
            this.MAverageCost.DataPropertyName = "MAverageCost";
            DataGridViewCellStyle61.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle61.Format = "N3";
            this.MAverageCost.DefaultCellStyle = DataGridViewCellStyle61;
            this.MAverageCost.HeaderText = "AvgCost";
            this.MAverageCost.Name = "MAverageCost";
            this.MAverageCost.ReadOnly = true;
            this.MAverageCost.Width = 60;
            // 
            // MAverageCostTotal
            // 
            this.MAverageCostTotal.DataPropertyName = "MAverageCostTotal";
            this.MAverageCostTotal.HeaderText = "MAverageCostTotal";
            this.MAverageCostTotal.Name = "MAverageCostTotal";
            this.MAverageCostTotal.Visible = false;
            // 
            // MlandingCost
            // 
            this.MlandingCost.DataPropertyName = "MlandingCost";
            DataGridViewCellStyle62.Alignment = global::System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle62.Format = "N3";
            this.MlandingCost.DefaultCellStyle = DataGridViewCellStyle62;
            this.MlandingCost.HeaderText = "LandingCost";
            this.MlandingCost.Name = "MlandingCost";
            this.MlandingCost.ReadOnly = true;
            this.MlandingCost.Width = 60;
            // 
            // MlandingCostTotal
            // 
            this.MlandingCostTotal.DataPropertyName = "MlandingCostTotal";
            this.MlandingCostTotal.HeaderText = "MlandingCostTotal";
            this.MlandingCostTotal.Name = "MlandingCostTotal";
            this.MlandingCostTotal.Visible = false;
            // 
            // MImageURL
            // 
            this.MImageURL.DataPropertyName = "MImageURL";
            this.MImageURL.HeaderText = "Picture URL";
            this.MImageURL.Name = "MImageURL";
            this.MImageURL.Resizable = global::System.Windows.Forms.DataGridViewTriState.True;
            this.MImageURL.SortMode = global::System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
            // 
            // MImage
            // 
            this.MImage.DataPropertyName = "MImage";
            this.MImage.HeaderText = "Picture";
            this.MImage.Name = "MImage";
            // 
            // TransactionsTBLBindingSource
            // 
            this.TransactionsTBLBindingSource.DataMember = "TransactionsTBL";
            this.TransactionsTBLBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // FillByMBranchMVoucherNameMInvNoToolStrip
            // 
            this.FillByMBranchMVoucherNameMInvNoToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            this.MBranchToolStripLabel,
            this.MBranchToolStripTextBox,
            this.MVoucherNameToolStripLabel,
            this.MVoucherNameToolStripTextBox,
            this.MInvNoToolStripLabel,
            this.MInvNoToolStripTextBox,
            this.FillByMBranchMVoucherNameMInvNoToolStripButton});
            this.FillByMBranchMVoucherNameMInvNoToolStrip.Location = new global::System.Drawing.Point(0, 0);
            this.FillByMBranchMVoucherNameMInvNoToolStrip.Name = "FillByMBranchMVoucherNameMInvNoToolStrip";
            this.FillByMBranchMVoucherNameMInvNoToolStrip.Size = new global::System.Drawing.Size(1137, 25);
            this.FillByMBranchMVoucherNameMInvNoToolStrip.TabIndex = 15;
            this.FillByMBranchMVoucherNameMInvNoToolStrip.Text = "FillByMBranchMVoucherNameMInvNoToolStrip";
            this.FillByMBranchMVoucherNameMInvNoToolStrip.Visible = false;
            // 
            // MBranchToolStripLabel
            // 
            this.MBranchToolStripLabel.Name = "MBranchToolStripLabel";
            this.MBranchToolStripLabel.Size = new global::System.Drawing.Size(58, 22);
            this.MBranchToolStripLabel.Text = "MBranch:";
            // 
            // MBranchToolStripTextBox
            // 
            this.MBranchToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.MBranchToolStripTextBox.Name = "MBranchToolStripTextBox";
            this.MBranchToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            // 
            // MVoucherNameToolStripLabel
            // 
            this.MVoucherNameToolStripLabel.Name = "MVoucherNameToolStripLabel";
            this.MVoucherNameToolStripLabel.Size = new global::System.Drawing.Size(96, 22);
            this.MVoucherNameToolStripLabel.Text = "MVoucherName:";
            // 
            // MVoucherNameToolStripTextBox
            // 
            this.MVoucherNameToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.MVoucherNameToolStripTextBox.Name = "MVoucherNameToolStripTextBox";
            this.MVoucherNameToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            // 
            // MInvNoToolStripLabel
            // 
            this.MInvNoToolStripLabel.Name = "MInvNoToolStripLabel";
            this.MInvNoToolStripLabel.Size = new global::System.Drawing.Size(53, 22);
            this.MInvNoToolStripLabel.Text = "MInvNo:";
            // 
            // MInvNoToolStripTextBox
            // 
            this.MInvNoToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.MInvNoToolStripTextBox.Name = "MInvNoToolStripTextBox";
            this.MInvNoToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            // 
            // FillByMBranchMVoucherNameMInvNoToolStripButton
            // 
            this.FillByMBranchMVoucherNameMInvNoToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByMBranchMVoucherNameMInvNoToolStripButton.Name = "FillByMBranchMVoucherNameMInvNoToolStripButton";
            this.FillByMBranchMVoucherNameMInvNoToolStripButton.Size = new global::System.Drawing.Size(216, 22);
            this.FillByMBranchMVoucherNameMInvNoToolStripButton.Text = "FillByMBranchMVoucherNameMInvNo";
            // 
            // FillByMSBranchMSVoucherNameMSInvNoToolStrip
            // 
            this.FillByMSBranchMSVoucherNameMSInvNoToolStrip.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            this.MSBranchToolStripLabel,
            this.MSBranchToolStripTextBox,
            this.MSVoucherNameToolStripLabel,
            this.MSVoucherNameToolStripTextBox,
            this.MSInvNoToolStripLabel,
            this.MSInvNoToolStripTextBox,
            this.FillByMSBranchMSVoucherNameMSInvNoToolStripButton});
            this.FillByMSBranchMSVoucherNameMSInvNoToolStrip.Location = new global::System.Drawing.Point(0, 0);
            this.FillByMSBranchMSVoucherNameMSInvNoToolStrip.Name = "FillByMSBranchMSVoucherNameMSInvNoToolStrip";
            this.FillByMSBranchMSVoucherNameMSInvNoToolStrip.Size = new global::System.Drawing.Size(1137, 25);
            this.FillByMSBranchMSVoucherNameMSInvNoToolStrip.TabIndex = 17;
            this.FillByMSBranchMSVoucherNameMSInvNoToolStrip.Text = "FillByMSBranchMSVoucherNameMSInvNoToolStrip";
            this.FillByMSBranchMSVoucherNameMSInvNoToolStrip.Visible = false;
            // 
            // MSBranchToolStripLabel
            // 
            this.MSBranchToolStripLabel.Name = "MSBranchToolStripLabel";
            this.MSBranchToolStripLabel.Size = new global::System.Drawing.Size(64, 22);
            this.MSBranchToolStripLabel.Text = "MSBranch:";
            // 
            // MSBranchToolStripTextBox
            // 
            this.MSBranchToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.MSBranchToolStripTextBox.Name = "MSBranchToolStripTextBox";
            this.MSBranchToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            // 
            // MSVoucherNameToolStripLabel
            // 
            this.MSVoucherNameToolStripLabel.Name = "MSVoucherNameToolStripLabel";
            this.MSVoucherNameToolStripLabel.Size = new global::System.Drawing.Size(102, 22);
            this.MSVoucherNameToolStripLabel.Text = "MSVoucherName:";
            // 
            // MSVoucherNameToolStripTextBox
            // 
            this.MSVoucherNameToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.MSVoucherNameToolStripTextBox.Name = "MSVoucherNameToolStripTextBox";
            this.MSVoucherNameToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            // 
            // MSInvNoToolStripLabel
            // 
            this.MSInvNoToolStripLabel.Name = "MSInvNoToolStripLabel";
            this.MSInvNoToolStripLabel.Size = new global::System.Drawing.Size(59, 22);
            this.MSInvNoToolStripLabel.Text = "MSInvNo:";
            // 
            // MSInvNoToolStripTextBox
            // 
            this.MSInvNoToolStripTextBox.Font = new global::System.Drawing.Font("Segoe UI", 9F);
            this.MSInvNoToolStripTextBox.Name = "MSInvNoToolStripTextBox";
            this.MSInvNoToolStripTextBox.Size = new global::System.Drawing.Size(100, 25);
            // 
            // FillByMSBranchMSVoucherNameMSInvNoToolStripButton
            // 
            this.FillByMSBranchMSVoucherNameMSInvNoToolStripButton.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByMSBranchMSVoucherNameMSInvNoToolStripButton.Name = "FillByMSBranchMSVoucherNameMSInvNoToolStripButton";
            this.FillByMSBranchMSVoucherNameMSInvNoToolStripButton.Size = new global::System.Drawing.Size(234, 22);
            this.FillByMSBranchMSVoucherNameMSInvNoToolStripButton.Text = "FillByMSBranchMSVoucherNameMSInvNo";
            // 
            // TransactionSingleTBLDataGridView
            // 
            this.TransactionSingleTBLDataGridView.AllowUserToAddRows = false;
            this.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = false;
            this.TransactionSingleTBLDataGridView.AutoGenerateColumns = false;
            this.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.TransactionSingleTBLDataGridView.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn257,
            this.DataGridViewTextBoxColumn258,
            this.DataGridViewTextBoxColumn259,
            this.DataGridViewTextBoxColumn260,
            this.DataGridViewTextBoxColumn261,
            this.DataGridViewTextBoxColumn262,
            this.DataGridViewTextBoxColumn263,
            this.DataGridViewTextBoxColumn264,
            this.DataGridViewTextBoxColumn265,
            this.DataGridViewTextBoxColumn266,
            this.DataGridViewTextBoxColumn267,
            this.DataGridViewTextBoxColumn268,
            this.DataGridViewTextBoxColumn269,
            this.DataGridViewTextBoxColumn270,
            this.DataGridViewTextBoxColumn271,
            this.DataGridViewTextBoxColumn272,
            this.DataGridViewTextBoxColumn273,
            this.DataGridViewTextBoxColumn274,
            this.DataGridViewTextBoxColumn275,
            this.DataGridViewTextBoxColumn276,
            this.DataGridViewTextBoxColumn277,
            this.DataGridViewTextBoxColumn278,
            this.DataGridViewTextBoxColumn279,
            this.DataGridViewTextBoxColumn280,
            this.DataGridViewTextBoxColumn281,
            this.DataGridViewTextBoxColumn282,
            this.DataGridViewTextBoxColumn283,
            this.DataGridViewTextBoxColumn284,
            this.DataGridViewTextBoxColumn285,
            this.DataGridViewTextBoxColumn286,
            this.DataGridViewTextBoxColumn287,
            this.DataGridViewTextBoxColumn288,
            this.DataGridViewTextBoxColumn289,
            this.DataGridViewTextBoxColumn290,
            this.DataGridViewTextBoxColumn291,
            this.DataGridViewTextBoxColumn292,
            this.DataGridViewTextBoxColumn293,
            this.DataGridViewTextBoxColumn294,
            this.DataGridViewTextBoxColumn295,
            this.DataGridViewTextBoxColumn296,
            this.DataGridViewTextBoxColumn297,
            this.DataGridViewTextBoxColumn298,
            this.DataGridViewTextBoxColumn299,
            this.DataGridViewTextBoxColumn300,
            this.DataGridViewTextBoxColumn301,
            this.DataGridViewTextBoxColumn302,
            this.DataGridViewTextBoxColumn303,
            this.MSProjectRef,
            this.MSArea,
            this.MSTAXCatShortNo,
            this.MSPartyState,
            this.MSPartyStateCode,
            this.MSGSTTransactonType,
            this.MSGSTBusinessType,
            this.MSConvCurrencyNM,
            this.MSConvCurrencyRate,
            this.MSConvPriceTotal,
            this.MSConvDiscTotal,
            this.MSConvNetPriceTotal,
            this.MSConvTaxTotal,
            this.MSConvNetTotal,
            this.MSConvInwords,
            this.MSRef1,
            this.MSRef2,
            this.MSRef3,
            this.MSRef4,
            this.MSRef5,
            this.MSRef6,
            this.MSRef7,
            this.MSRef8,
            this.MSRef9,
            this.MSRef10,
            this.MSNonTaxableValue,
            this.MSPartyMob,
            this.MSPartyAddress,
            this.MSOrderType,
            this.MSOrderRef,
            this.MSProfitPer,
            this.MSShift,
            this.MSFreeQty,
            this.MSFreeAmt,
            this.MSOrderID,
            this.MSTaxCalculationMode,
            this.MSCustomsDate,
            this.MSCustomsDocNo,
            this.MSCustomsCurrency,
            this.MSCustomsBillAmt,
            this.MSCustomsCIFValue,
            this.MSCustomsDuty,
            this.MSCustomsTaxable,
            this.MSCustomsVAT,
            this.MSCustomsOtherCharges,
            this.MSCustomsDefinite,
            this.MSCustomsMOP});
            this.TransactionSingleTBLDataGridView.DataSource = this.TransactionSingleTBLBindingSource;
            this.TransactionSingleTBLDataGridView.Location = new global::System.Drawing.Point(835, 392);
            this.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView";
            this.TransactionSingleTBLDataGridView.ReadOnly = true;
            this.TransactionSingleTBLDataGridView.RowHeadersWidth = 51;
            this.TransactionSingleTBLDataGridView.Size = new global::System.Drawing.Size(239, 166);
            this.TransactionSingleTBLDataGridView.TabIndex = 18;
            // 
            // DataGridViewTextBoxColumn257
            // 
            this.DataGridViewTextBoxColumn257.DataPropertyName = "MSID";
            this.DataGridViewTextBoxColumn257.HeaderText = "MSID";
            this.DataGridViewTextBoxColumn257.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn257.Name = "DataGridViewTextBoxColumn257";
            this.DataGridViewTextBoxColumn257.ReadOnly = true;
            this.DataGridViewTextBoxColumn257.Width = 125;
            // 
            // DataGridViewTextBoxColumn258
            // 
            this.DataGridViewTextBoxColumn258.DataPropertyName = "MSVoucherName";
            this.DataGridViewTextBoxColumn258.HeaderText = "MSVoucherName";
            this.DataGridViewTextBoxColumn258.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn258.Name = "DataGridViewTextBoxColumn258";
            this.DataGridViewTextBoxColumn258.ReadOnly = true;
            this.DataGridViewTextBoxColumn258.Width = 125;
            // 
            // DataGridViewTextBoxColumn259
            // 
            this.DataGridViewTextBoxColumn259.DataPropertyName = "MSVoucherType";
            this.DataGridViewTextBoxColumn259.HeaderText = "MSVoucherType";
            this.DataGridViewTextBoxColumn259.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn259.Name = "DataGridViewTextBoxColumn259";
            this.DataGridViewTextBoxColumn259.ReadOnly = true;
            this.DataGridViewTextBoxColumn259.Width = 125;
            // 
            // DataGridViewTextBoxColumn260
            // 
            this.DataGridViewTextBoxColumn260.DataPropertyName = "MSInvNo";
            this.DataGridViewTextBoxColumn260.HeaderText = "MSInvNo";
            this.DataGridViewTextBoxColumn260.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn260.Name = "DataGridViewTextBoxColumn260";
            this.DataGridViewTextBoxColumn260.ReadOnly = true;
            this.DataGridViewTextBoxColumn260.Width = 125;
            // 
            // DataGridViewTextBoxColumn261
            // 
            this.DataGridViewTextBoxColumn261.DataPropertyName = "MSParyt";
            this.DataGridViewTextBoxColumn261.HeaderText = "MSParyt";
            this.DataGridViewTextBoxColumn261.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn261.Name = "DataGridViewTextBoxColumn261";
            this.DataGridViewTextBoxColumn261.ReadOnly = true;
            this.DataGridViewTextBoxColumn261.Width = 125;
            // 
            // DataGridViewTextBoxColumn262
            // 
            this.DataGridViewTextBoxColumn262.DataPropertyName = "MSTaxNo";
            this.DataGridViewTextBoxColumn262.HeaderText = "MSTaxNo";
            this.DataGridViewTextBoxColumn262.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn262.Name = "DataGridViewTextBoxColumn262";
            this.DataGridViewTextBoxColumn262.ReadOnly = true;
            this.DataGridViewTextBoxColumn262.Width = 125;
            // 
            // DataGridViewTextBoxColumn263
            // 
            this.DataGridViewTextBoxColumn263.DataPropertyName = "MSReference";
            this.DataGridViewTextBoxColumn263.HeaderText = "MSReference";
            this.DataGridViewTextBoxColumn263.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn263.Name = "DataGridViewTextBoxColumn263";
            this.DataGridViewTextBoxColumn263.ReadOnly = true;
            this.DataGridViewTextBoxColumn263.Width = 125;
            // 
            // DataGridViewTextBoxColumn264
            // 
            this.DataGridViewTextBoxColumn264.DataPropertyName = "MSDate";
            this.DataGridViewTextBoxColumn264.HeaderText = "MSDate";
            this.DataGridViewTextBoxColumn264.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn264.Name = "DataGridViewTextBoxColumn264";
            this.DataGridViewTextBoxColumn264.ReadOnly = true;
            this.DataGridViewTextBoxColumn264.Width = 125;
            // 
            // DataGridViewTextBoxColumn265
            // 
            this.DataGridViewTextBoxColumn265.DataPropertyName = "MSTime";
            this.DataGridViewTextBoxColumn265.HeaderText = "MSTime";
            this.DataGridViewTextBoxColumn265.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn265.Name = "DataGridViewTextBoxColumn265";
            this.DataGridViewTextBoxColumn265.ReadOnly = true;
            this.DataGridViewTextBoxColumn265.Width = 125;
            // 
            // DataGridViewTextBoxColumn266
            // 
            this.DataGridViewTextBoxColumn266.DataPropertyName = "MSPriceList";
            this.DataGridViewTextBoxColumn266.HeaderText = "MSPriceList";
            this.DataGridViewTextBoxColumn266.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn266.Name = "DataGridViewTextBoxColumn266";
            this.DataGridViewTextBoxColumn266.ReadOnly = true;
            this.DataGridViewTextBoxColumn266.Width = 125;
            // 
            // DataGridViewTextBoxColumn267
            // 
            this.DataGridViewTextBoxColumn267.DataPropertyName = "MSEmployee";
            this.DataGridViewTextBoxColumn267.HeaderText = "MSEmployee";
            this.DataGridViewTextBoxColumn267.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn267.Name = "DataGridViewTextBoxColumn267";
            this.DataGridViewTextBoxColumn267.ReadOnly = true;
            this.DataGridViewTextBoxColumn267.Width = 125;
            // 
            // DataGridViewTextBoxColumn268
            // 
            this.DataGridViewTextBoxColumn268.DataPropertyName = "MSUser";
            this.DataGridViewTextBoxColumn268.HeaderText = "MSUser";
            this.DataGridViewTextBoxColumn268.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn268.Name = "DataGridViewTextBoxColumn268";
            this.DataGridViewTextBoxColumn268.ReadOnly = true;
            this.DataGridViewTextBoxColumn268.Width = 125;
            // 
            // DataGridViewTextBoxColumn269
            // 
            this.DataGridViewTextBoxColumn269.DataPropertyName = "MSBranch";
            this.DataGridViewTextBoxColumn269.HeaderText = "MSBranch";
            this.DataGridViewTextBoxColumn269.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn269.Name = "DataGridViewTextBoxColumn269";
            this.DataGridViewTextBoxColumn269.ReadOnly = true;
            this.DataGridViewTextBoxColumn269.Width = 125;
            // 
            // DataGridViewTextBoxColumn270
            // 
            this.DataGridViewTextBoxColumn270.DataPropertyName = "MSTotalQty";
            this.DataGridViewTextBoxColumn270.HeaderText = "MSTotalQty";
            this.DataGridViewTextBoxColumn270.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn270.Name = "DataGridViewTextBoxColumn270";
            this.DataGridViewTextBoxColumn270.ReadOnly = true;
            this.DataGridViewTextBoxColumn270.Width = 125;
            // 
            // DataGridViewTextBoxColumn271
            // 
            this.DataGridViewTextBoxColumn271.DataPropertyName = "MSSgstTotal";
            this.DataGridViewTextBoxColumn271.HeaderText = "MSSgstTotal";
            this.DataGridViewTextBoxColumn271.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn271.Name = "DataGridViewTextBoxColumn271";
            this.DataGridViewTextBoxColumn271.ReadOnly = true;
            this.DataGridViewTextBoxColumn271.Width = 125;
            // 
            // DataGridViewTextBoxColumn272
            // 
            this.DataGridViewTextBoxColumn272.DataPropertyName = "MSCgstTotal";
            this.DataGridViewTextBoxColumn272.HeaderText = "MSCgstTotal";
            this.DataGridViewTextBoxColumn272.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn272.Name = "DataGridViewTextBoxColumn272";
            this.DataGridViewTextBoxColumn272.ReadOnly = true;
            this.DataGridViewTextBoxColumn272.Width = 125;
            // 
            // DataGridViewTextBoxColumn273
            // 
            this.DataGridViewTextBoxColumn273.DataPropertyName = "MSIgstTotal";
            this.DataGridViewTextBoxColumn273.HeaderText = "MSIgstTotal";
            this.DataGridViewTextBoxColumn273.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn273.Name = "DataGridViewTextBoxColumn273";
            this.DataGridViewTextBoxColumn273.ReadOnly = true;
            this.DataGridViewTextBoxColumn273.Width = 125;
            // 
            // DataGridViewTextBoxColumn274
            // 
            this.DataGridViewTextBoxColumn274.DataPropertyName = "MSCessTotal";
            this.DataGridViewTextBoxColumn274.HeaderText = "MSCessTotal";
            this.DataGridViewTextBoxColumn274.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn274.Name = "DataGridViewTextBoxColumn274";
            this.DataGridViewTextBoxColumn274.ReadOnly = true;
            this.DataGridViewTextBoxColumn274.Width = 125;
            // 
            // DataGridViewTextBoxColumn275
            // 
            this.DataGridViewTextBoxColumn275.DataPropertyName = "MSGrandTotal";
            this.DataGridViewTextBoxColumn275.HeaderText = "MSGrandTotal";
            this.DataGridViewTextBoxColumn275.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn275.Name = "DataGridViewTextBoxColumn275";
            this.DataGridViewTextBoxColumn275.ReadOnly = true;
            this.DataGridViewTextBoxColumn275.Width = 125;
            // 
            // DataGridViewTextBoxColumn276
            // 
            this.DataGridViewTextBoxColumn276.DataPropertyName = "MSDiscountTotal";
            this.DataGridViewTextBoxColumn276.HeaderText = "MSDiscountTotal";
            this.DataGridViewTextBoxColumn276.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn276.Name = "DataGridViewTextBoxColumn276";
            this.DataGridViewTextBoxColumn276.ReadOnly = true;
            this.DataGridViewTextBoxColumn276.Width = 125;
            // 
            // DataGridViewTextBoxColumn277
            // 
            this.DataGridViewTextBoxColumn277.DataPropertyName = "MSTaxableAmtTotal";
            this.DataGridViewTextBoxColumn277.HeaderText = "MSTaxableAmtTotal";
            this.DataGridViewTextBoxColumn277.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn277.Name = "DataGridViewTextBoxColumn277";
            this.DataGridViewTextBoxColumn277.ReadOnly = true;
            this.DataGridViewTextBoxColumn277.Width = 125;
            // 
            // DataGridViewTextBoxColumn278
            // 
            this.DataGridViewTextBoxColumn278.DataPropertyName = "MSTaxTotal";
            this.DataGridViewTextBoxColumn278.HeaderText = "MSTaxTotal";
            this.DataGridViewTextBoxColumn278.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn278.Name = "DataGridViewTextBoxColumn278";
            this.DataGridViewTextBoxColumn278.ReadOnly = true;
            this.DataGridViewTextBoxColumn278.Width = 125;
            // 
            // DataGridViewTextBoxColumn279
            // 
            this.DataGridViewTextBoxColumn279.DataPropertyName = "MSNetTotal";
            this.DataGridViewTextBoxColumn279.HeaderText = "MSNetTotal";
            this.DataGridViewTextBoxColumn279.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn279.Name = "DataGridViewTextBoxColumn279";
            this.DataGridViewTextBoxColumn279.ReadOnly = true;
            this.DataGridViewTextBoxColumn279.Width = 125;
            // 
            // DataGridViewTextBoxColumn280
            // 
            this.DataGridViewTextBoxColumn280.DataPropertyName = "MSProfitTotal";
            this.DataGridViewTextBoxColumn280.HeaderText = "MSProfitTotal";
            this.DataGridViewTextBoxColumn280.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn280.Name = "DataGridViewTextBoxColumn280";
            this.DataGridViewTextBoxColumn280.ReadOnly = true;
            this.DataGridViewTextBoxColumn280.Width = 125;
            // 
            // DataGridViewTextBoxColumn281
            // 
            this.DataGridViewTextBoxColumn281.DataPropertyName = "MSModeOfPayment";
            this.DataGridViewTextBoxColumn281.HeaderText = "MSModeOfPayment";
            this.DataGridViewTextBoxColumn281.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn281.Name = "DataGridViewTextBoxColumn281";
            this.DataGridViewTextBoxColumn281.ReadOnly = true;
            this.DataGridViewTextBoxColumn281.Width = 125;
            // 
            // DataGridViewTextBoxColumn282
            // 
            this.DataGridViewTextBoxColumn282.DataPropertyName = "MSMOPCashAccount";
            this.DataGridViewTextBoxColumn282.HeaderText = "MSMOPCashAccount";
            this.DataGridViewTextBoxColumn282.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn282.Name = "DataGridViewTextBoxColumn282";
            this.DataGridViewTextBoxColumn282.ReadOnly = true;
            this.DataGridViewTextBoxColumn282.Width = 125;
            // 
            // DataGridViewTextBoxColumn283
            // 
            this.DataGridViewTextBoxColumn283.DataPropertyName = "MSMOPCashAmt";
            this.DataGridViewTextBoxColumn283.HeaderText = "MSMOPCashAmt";
            this.DataGridViewTextBoxColumn283.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn283.Name = "DataGridViewTextBoxColumn283";
            this.DataGridViewTextBoxColumn283.ReadOnly = true;
            this.DataGridViewTextBoxColumn283.Width = 125;
            // 
            // DataGridViewTextBoxColumn284
            // 
            this.DataGridViewTextBoxColumn284.DataPropertyName = "MSMOPBankAccount";
            this.DataGridViewTextBoxColumn284.HeaderText = "MSMOPBankAccount";
            this.DataGridViewTextBoxColumn284.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn284.Name = "DataGridViewTextBoxColumn284";
            this.DataGridViewTextBoxColumn284.ReadOnly = true;
            this.DataGridViewTextBoxColumn284.Width = 125;
            // 
            // DataGridViewTextBoxColumn285
            // 
            this.DataGridViewTextBoxColumn285.DataPropertyName = "MSMOPBankAmt";
            this.DataGridViewTextBoxColumn285.HeaderText = "MSMOPBankAmt";
            this.DataGridViewTextBoxColumn285.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn285.Name = "DataGridViewTextBoxColumn285";
            this.DataGridViewTextBoxColumn285.ReadOnly = true;
            this.DataGridViewTextBoxColumn285.Width = 125;
            // 
            // DataGridViewTextBoxColumn286
            // 
            this.DataGridViewTextBoxColumn286.DataPropertyName = "MSMOPCreditAccount";
            this.DataGridViewTextBoxColumn286.HeaderText = "MSMOPCreditAccount";
            this.DataGridViewTextBoxColumn286.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn286.Name = "DataGridViewTextBoxColumn286";
            this.DataGridViewTextBoxColumn286.ReadOnly = true;
            this.DataGridViewTextBoxColumn286.Width = 125;
            // 
            // DataGridViewTextBoxColumn287
            // 
            this.DataGridViewTextBoxColumn287.DataPropertyName = "MSMOPCreditAmt";
            this.DataGridViewTextBoxColumn287.HeaderText = "MSMOPCreditAmt";
            this.DataGridViewTextBoxColumn287.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn287.Name = "DataGridViewTextBoxColumn287";
            this.DataGridViewTextBoxColumn287.ReadOnly = true;
            this.DataGridViewTextBoxColumn287.Width = 125;
            // 
            // DataGridViewTextBoxColumn288
            // 
            this.DataGridViewTextBoxColumn288.DataPropertyName = "MSExtraAccounts";
            this.DataGridViewTextBoxColumn288.HeaderText = "MSExtraAccounts";
            this.DataGridViewTextBoxColumn288.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn288.Name = "DataGridViewTextBoxColumn288";
            this.DataGridViewTextBoxColumn288.ReadOnly = true;
            this.DataGridViewTextBoxColumn288.Width = 125;
            // 
            // DataGridViewTextBoxColumn289
            // 
            this.DataGridViewTextBoxColumn289.DataPropertyName = "MSExtraAccDetails";
            this.DataGridViewTextBoxColumn289.HeaderText = "MSExtraAccDetails";
            this.DataGridViewTextBoxColumn289.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn289.Name = "DataGridViewTextBoxColumn289";
            this.DataGridViewTextBoxColumn289.ReadOnly = true;
            this.DataGridViewTextBoxColumn289.Width = 125;
            // 
            // DataGridViewTextBoxColumn290
            // 
            this.DataGridViewTextBoxColumn290.DataPropertyName = "MSNarration";
            this.DataGridViewTextBoxColumn290.HeaderText = "MSNarration";
            this.DataGridViewTextBoxColumn290.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn290.Name = "DataGridViewTextBoxColumn290";
            this.DataGridViewTextBoxColumn290.ReadOnly = true;
            this.DataGridViewTextBoxColumn290.Width = 125;
            // 
            // DataGridViewTextBoxColumn291
            // 
            this.DataGridViewTextBoxColumn291.DataPropertyName = "MSImportingStatus";
            this.DataGridViewTextBoxColumn291.HeaderText = "MSImportingStatus";
            this.DataGridViewTextBoxColumn291.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn291.Name = "DataGridViewTextBoxColumn291";
            this.DataGridViewTextBoxColumn291.ReadOnly = true;
            this.DataGridViewTextBoxColumn291.Width = 125;
            // 
            // DataGridViewTextBoxColumn292
            // 
            this.DataGridViewTextBoxColumn292.DataPropertyName = "MSAmtInwords";
            this.DataGridViewTextBoxColumn292.HeaderText = "MSAmtInwords";
            this.DataGridViewTextBoxColumn292.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn292.Name = "DataGridViewTextBoxColumn292";
            this.DataGridViewTextBoxColumn292.ReadOnly = true;
            this.DataGridViewTextBoxColumn292.Width = 125;
            // 
            // DataGridViewTextBoxColumn293
            // 
            this.DataGridViewTextBoxColumn293.DataPropertyName = "MSCollectedAmt";
            this.DataGridViewTextBoxColumn293.HeaderText = "MSCollectedAmt";
            this.DataGridViewTextBoxColumn293.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn293.Name = "DataGridViewTextBoxColumn293";
            this.DataGridViewTextBoxColumn293.ReadOnly = true;
            this.DataGridViewTextBoxColumn293.Width = 125;
            // 
            // DataGridViewTextBoxColumn294
            // 
            this.DataGridViewTextBoxColumn294.DataPropertyName = "MSBalanceAmt";
            this.DataGridViewTextBoxColumn294.HeaderText = "MSBalanceAmt";
            this.DataGridViewTextBoxColumn294.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn294.Name = "DataGridViewTextBoxColumn294";
            this.DataGridViewTextBoxColumn294.ReadOnly = true;
            this.DataGridViewTextBoxColumn294.Width = 125;
            // 
            // DataGridViewTextBoxColumn295
            // 
            this.DataGridViewTextBoxColumn295.DataPropertyName = "MSExtraAccAmt";
            this.DataGridViewTextBoxColumn295.HeaderText = "MSExtraAccAmt";
            this.DataGridViewTextBoxColumn295.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn295.Name = "DataGridViewTextBoxColumn295";
            this.DataGridViewTextBoxColumn295.ReadOnly = true;
            this.DataGridViewTextBoxColumn295.Width = 125;
            // 
            // DataGridViewTextBoxColumn296
            // 
            this.DataGridViewTextBoxColumn296.DataPropertyName = "MSNetMinExtraAcc";
            this.DataGridViewTextBoxColumn296.HeaderText = "MSNetMinExtraAcc";
            this.DataGridViewTextBoxColumn296.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn296.Name = "DataGridViewTextBoxColumn296";
            this.DataGridViewTextBoxColumn296.ReadOnly = true;
            this.DataGridViewTextBoxColumn296.Width = 125;
            // 
            // DataGridViewTextBoxColumn297
            // 
            this.DataGridViewTextBoxColumn297.DataPropertyName = "MSDestinationBranch";
            this.DataGridViewTextBoxColumn297.HeaderText = "MSDestinationBranch";
            this.DataGridViewTextBoxColumn297.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn297.Name = "DataGridViewTextBoxColumn297";
            this.DataGridViewTextBoxColumn297.ReadOnly = true;
            this.DataGridViewTextBoxColumn297.Width = 125;
            // 
            // DataGridViewTextBoxColumn298
            // 
            this.DataGridViewTextBoxColumn298.DataPropertyName = "MSTransactionBranch";
            this.DataGridViewTextBoxColumn298.HeaderText = "MSTransactionBranch";
            this.DataGridViewTextBoxColumn298.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn298.Name = "DataGridViewTextBoxColumn298";
            this.DataGridViewTextBoxColumn298.ReadOnly = true;
            this.DataGridViewTextBoxColumn298.Width = 125;
            // 
            // DataGridViewTextBoxColumn299
            // 
            this.DataGridViewTextBoxColumn299.DataPropertyName = "MSProcessStatus";
            this.DataGridViewTextBoxColumn299.HeaderText = "MSProcessStatus";
            this.DataGridViewTextBoxColumn299.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn299.Name = "DataGridViewTextBoxColumn299";
            this.DataGridViewTextBoxColumn299.ReadOnly = true;
            this.DataGridViewTextBoxColumn299.Width = 125;
            // 
            // DataGridViewTextBoxColumn300
            // 
            this.DataGridViewTextBoxColumn300.DataPropertyName = "MSStkLocation";
            this.DataGridViewTextBoxColumn300.HeaderText = "MSStkLocation";
            this.DataGridViewTextBoxColumn300.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn300.Name = "DataGridViewTextBoxColumn300";
            this.DataGridViewTextBoxColumn300.ReadOnly = true;
            this.DataGridViewTextBoxColumn300.Width = 125;
            // 
            // DataGridViewTextBoxColumn301
            // 
            this.DataGridViewTextBoxColumn301.DataPropertyName = "MSStkDestLocation";
            this.DataGridViewTextBoxColumn301.HeaderText = "MSStkDestLocation";
            this.DataGridViewTextBoxColumn301.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn301.Name = "DataGridViewTextBoxColumn301";
            this.DataGridViewTextBoxColumn301.ReadOnly = true;
            this.DataGridViewTextBoxColumn301.Width = 125;
            // 
            // DataGridViewTextBoxColumn302
            // 
            this.DataGridViewTextBoxColumn302.DataPropertyName = "MSRoud";
            this.DataGridViewTextBoxColumn302.HeaderText = "MSRoud";
            this.DataGridViewTextBoxColumn302.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn302.Name = "DataGridViewTextBoxColumn302";
            this.DataGridViewTextBoxColumn302.ReadOnly = true;
            this.DataGridViewTextBoxColumn302.Width = 125;
            // 
            // DataGridViewTextBoxColumn303
            // 
            this.DataGridViewTextBoxColumn303.DataPropertyName = "MSRoudSymbol";
            this.DataGridViewTextBoxColumn303.HeaderText = "MSRoudSymbol";
            this.DataGridViewTextBoxColumn303.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn303.Name = "DataGridViewTextBoxColumn303";
            this.DataGridViewTextBoxColumn303.ReadOnly = true;
            this.DataGridViewTextBoxColumn303.Width = 125;
            // 
            // MSProjectRef
            // 
            this.MSProjectRef.DataPropertyName = "MSProjectRef";
            this.MSProjectRef.HeaderText = "MSProjectRef";
            this.MSProjectRef.MinimumWidth = 6;
            this.MSProjectRef.Name = "MSProjectRef";
            this.MSProjectRef.ReadOnly = true;
            this.MSProjectRef.Width = 125;
            // 
            // MSArea
            // 
            this.MSArea.DataPropertyName = "MSArea";
            this.MSArea.HeaderText = "MSArea";
            this.MSArea.MinimumWidth = 6;
            this.MSArea.Name = "MSArea";
            this.MSArea.ReadOnly = true;
            this.MSArea.Width = 125;
            // 
            // MSTAXCatShortNo
            // 
            this.MSTAXCatShortNo.DataPropertyName = "MSTAXCatShortNo";
            this.MSTAXCatShortNo.HeaderText = "MSTAXCatShortNo";
            this.MSTAXCatShortNo.MinimumWidth = 6;
            this.MSTAXCatShortNo.Name = "MSTAXCatShortNo";
            this.MSTAXCatShortNo.ReadOnly = true;
            this.MSTAXCatShortNo.Width = 125;
            // 
            // MSPartyState
            // 
            this.MSPartyState.DataPropertyName = "MSPartyState";
            this.MSPartyState.HeaderText = "MSPartyState";
            this.MSPartyState.MinimumWidth = 6;
            this.MSPartyState.Name = "MSPartyState";
            this.MSPartyState.ReadOnly = true;
            this.MSPartyState.Width = 125;
            // 
            // MSPartyStateCode
            // 
            this.MSPartyStateCode.DataPropertyName = "MSPartyStateCode";
            this.MSPartyStateCode.HeaderText = "MSPartyStateCode";
            this.MSPartyStateCode.MinimumWidth = 6;
            this.MSPartyStateCode.Name = "MSPartyStateCode";
            this.MSPartyStateCode.ReadOnly = true;
            this.MSPartyStateCode.Width = 125;
            // 
            // MSGSTTransactonType
            // 
            this.MSGSTTransactonType.DataPropertyName = "MSGSTTransactonType";
            this.MSGSTTransactonType.HeaderText = "MSGSTTransactonType";
            this.MSGSTTransactonType.MinimumWidth = 6;
            this.MSGSTTransactonType.Name = "MSGSTTransactonType";
            this.MSGSTTransactonType.ReadOnly = true;
            this.MSGSTTransactonType.Width = 125;
            // 
            // MSGSTBusinessType
            // 
            this.MSGSTBusinessType.DataPropertyName = "MSGSTBusinessType";
            this.MSGSTBusinessType.HeaderText = "MSGSTBusinessType";
            this.MSGSTBusinessType.MinimumWidth = 6;
            this.MSGSTBusinessType.Name = "MSGSTBusinessType";
            this.MSGSTBusinessType.ReadOnly = true;
            this.MSGSTBusinessType.Width = 125;
            // 
            // MSConvCurrencyNM
            // 
            this.MSConvCurrencyNM.DataPropertyName = "MSConvCurrencyNM";
            this.MSConvCurrencyNM.HeaderText = "MSConvCurrencyNM";
            this.MSConvCurrencyNM.Name = "MSConvCurrencyNM";
            this.MSConvCurrencyNM.ReadOnly = true;
            // 
            // MSConvCurrencyRate
            // 
            this.MSConvCurrencyRate.DataPropertyName = "MSConvCurrencyRate";
            this.MSConvCurrencyRate.HeaderText = "MSConvCurrencyRate";
            this.MSConvCurrencyRate.Name = "MSConvCurrencyRate";
            this.MSConvCurrencyRate.ReadOnly = true;
            // 
            // MSConvPriceTotal
            // 
            this.MSConvPriceTotal.DataPropertyName = "MSConvPriceTotal";
            this.MSConvPriceTotal.HeaderText = "MSConvPriceTotal";
            this.MSConvPriceTotal.Name = "MSConvPriceTotal";
            this.MSConvPriceTotal.ReadOnly = true;
            // 
            // MSConvDiscTotal
            // 
            this.MSConvDiscTotal.DataPropertyName = "MSConvDiscTotal";
            this.MSConvDiscTotal.HeaderText = "MSConvDiscTotal";
            this.MSConvDiscTotal.Name = "MSConvDiscTotal";
            this.MSConvDiscTotal.ReadOnly = true;
            // 
            // MSConvNetPriceTotal
            // 
            this.MSConvNetPriceTotal.DataPropertyName = "MSConvNetPriceTotal";
            this.MSConvNetPriceTotal.HeaderText = "MSConvNetPriceTotal";
            this.MSConvNetPriceTotal.Name = "MSConvNetPriceTotal";
            this.MSConvNetPriceTotal.ReadOnly = true;
            // 
            // MSConvTaxTotal
            // 
            this.MSConvTaxTotal.DataPropertyName = "MSConvTaxTotal";
            this.MSConvTaxTotal.HeaderText = "MSConvTaxTotal";
            this.MSConvTaxTotal.Name = "MSConvTaxTotal";
            this.MSConvTaxTotal.ReadOnly = true;
            // 
            // MSConvNetTotal
            // 
            this.MSConvNetTotal.DataPropertyName = "MSConvNetTotal";
            this.MSConvNetTotal.HeaderText = "MSConvNetTotal";
            this.MSConvNetTotal.Name = "MSConvNetTotal";
            this.MSConvNetTotal.ReadOnly = true;
            // 
            // MSConvInwords
            // 
            this.MSConvInwords.DataPropertyName = "MSConvInwords";
            this.MSConvInwords.HeaderText = "MSConvInwords";
            this.MSConvInwords.Name = "MSConvInwords";
            this.MSConvInwords.ReadOnly = true;
            // 
            // MSRef1
            // 
            this.MSRef1.DataPropertyName = "MSRef1";
            this.MSRef1.HeaderText = "MSRef1";
            this.MSRef1.Name = "MSRef1";
            this.MSRef1.ReadOnly = true;
            // 
            // MSRef2
            // 
            this.MSRef2.DataPropertyName = "MSRef2";
            this.MSRef2.HeaderText = "MSRef2";
            this.MSRef2.Name = "MSRef2";
            this.MSRef2.ReadOnly = true;
            // 
            // MSRef3
            // 
            this.MSRef3.DataPropertyName = "MSRef3";
            this.MSRef3.HeaderText = "MSRef3";
            this.MSRef3.Name = "MSRef3";
            this.MSRef3.ReadOnly = true;
            // 
            // MSRef4
            // 
            this.MSRef4.DataPropertyName = "MSRef4";
            this.MSRef4.HeaderText = "MSRef4";
            this.MSRef4.Name = "MSRef4";
            this.MSRef4.ReadOnly = true;
            // 
            // MSRef5
            // 
            this.MSRef5.DataPropertyName = "MSRef5";
            this.MSRef5.HeaderText = "MSRef5";
            this.MSRef5.Name = "MSRef5";
            this.MSRef5.ReadOnly = true;
            // 
            // MSRef6
            // 
            this.MSRef6.DataPropertyName = "MSRef6";
            this.MSRef6.HeaderText = "MSRef6";
            this.MSRef6.Name = "MSRef6";
            this.MSRef6.ReadOnly = true;
            // 
            // MSRef7
            // 
            this.MSRef7.DataPropertyName = "MSRef7";
            this.MSRef7.HeaderText = "MSRef7";
            this.MSRef7.Name = "MSRef7";
            this.MSRef7.ReadOnly = true;
            // 
            // MSRef8
            // 
            this.MSRef8.DataPropertyName = "MSRef8";
            this.MSRef8.HeaderText = "MSRef8";
            this.MSRef8.Name = "MSRef8";
            this.MSRef8.ReadOnly = true;
            // 
            // MSRef9
            // 
            this.MSRef9.DataPropertyName = "MSRef9";
            this.MSRef9.HeaderText = "MSRef9";
            this.MSRef9.Name = "MSRef9";
            this.MSRef9.ReadOnly = true;
            // 
            // MSRef10
            // 
            this.MSRef10.DataPropertyName = "MSRef10";
            this.MSRef10.HeaderText = "MSRef10";
            this.MSRef10.Name = "MSRef10";
            this.MSRef10.ReadOnly = true;
            // 
            // MSNonTaxableValue
            // 
            this.MSNonTaxableValue.DataPropertyName = "MSNonTaxableValue";
            this.MSNonTaxableValue.HeaderText = "MSNonTaxableValue";
            this.MSNonTaxableValue.Name = "MSNonTaxableValue";
            this.MSNonTaxableValue.ReadOnly = true;
            // 
            // MSPartyMob
            // 
            this.MSPartyMob.DataPropertyName = "MSPartyMob";
            this.MSPartyMob.HeaderText = "MSPartyMob";
            this.MSPartyMob.Name = "MSPartyMob";
            this.MSPartyMob.ReadOnly = true;
            // 
            // MSPartyAddress
            // 
            this.MSPartyAddress.DataPropertyName = "MSPartyAddress";
            this.MSPartyAddress.HeaderText = "MSPartyAddress";
            this.MSPartyAddress.Name = "MSPartyAddress";
            this.MSPartyAddress.ReadOnly = true;
            // 
            // MSOrderType
            // 
            this.MSOrderType.DataPropertyName = "MSOrderType";
            this.MSOrderType.HeaderText = "MSOrderType";
            this.MSOrderType.Name = "MSOrderType";
            this.MSOrderType.ReadOnly = true;
            // 
            // MSOrderRef
            // 
            this.MSOrderRef.DataPropertyName = "MSOrderRef";
            this.MSOrderRef.HeaderText = "MSOrderRef";
            this.MSOrderRef.Name = "MSOrderRef";
            this.MSOrderRef.ReadOnly = true;
            // 
            // MSProfitPer
            // 
            this.MSProfitPer.DataPropertyName = "MSProfitPer";
            this.MSProfitPer.HeaderText = "MSProfitPer";
            this.MSProfitPer.Name = "MSProfitPer";
            this.MSProfitPer.ReadOnly = true;
            // 
            // MSShift
            // 
            this.MSShift.DataPropertyName = "MSShift";
            this.MSShift.HeaderText = "MSShift";
            this.MSShift.Name = "MSShift";
            this.MSShift.ReadOnly = true;
            // 
            // MSFreeQty
            // 
            this.MSFreeQty.DataPropertyName = "MSFreeQty";
            this.MSFreeQty.HeaderText = "MSFreeQty";
            this.MSFreeQty.Name = "MSFreeQty";
            this.MSFreeQty.ReadOnly = true;
            // 
            // MSFreeAmt
            // 
            this.MSFreeAmt.DataPropertyName = "MSFreeAmt";
            this.MSFreeAmt.HeaderText = "MSFreeAmt";
            this.MSFreeAmt.Name = "MSFreeAmt";
            this.MSFreeAmt.ReadOnly = true;
            // 
            // MSOrderID
            // 
            this.MSOrderID.DataPropertyName = "MSOrderID";
            this.MSOrderID.HeaderText = "MSOrderID";
            this.MSOrderID.Name = "MSOrderID";
            this.MSOrderID.ReadOnly = true;
            // 
            // MSTaxCalculationMode
            // 
            this.MSTaxCalculationMode.DataPropertyName = "MSTaxCalculationMode";
            this.MSTaxCalculationMode.HeaderText = "MSTaxCalculationMode";
            this.MSTaxCalculationMode.Name = "MSTaxCalculationMode";
            this.MSTaxCalculationMode.ReadOnly = true;
            // 
            // MSCustomsDate
            // 
            this.MSCustomsDate.DataPropertyName = "MSCustomsDate";
            this.MSCustomsDate.HeaderText = "MSCustomsDate";
            this.MSCustomsDate.Name = "MSCustomsDate";
            this.MSCustomsDate.ReadOnly = true;
            // 
            // MSCustomsDocNo
            // 
            this.MSCustomsDocNo.DataPropertyName = "MSCustomsDocNo";
            this.MSCustomsDocNo.HeaderText = "MSCustomsDocNo";
            this.MSCustomsDocNo.Name = "MSCustomsDocNo";
            this.MSCustomsDocNo.ReadOnly = true;
            // 
            // MSCustomsCurrency
            // 
            this.MSCustomsCurrency.DataPropertyName = "MSCustomsCurrency";
            this.MSCustomsCurrency.HeaderText = "MSCustomsCurrency";
            this.MSCustomsCurrency.Name = "MSCustomsCurrency";
            this.MSCustomsCurrency.ReadOnly = true;
            // 
            // MSCustomsBillAmt
            // 
            this.MSCustomsBillAmt.DataPropertyName = "MSCustomsBillAmt";
            this.MSCustomsBillAmt.HeaderText = "MSCustomsBillAmt";
            this.MSCustomsBillAmt.Name = "MSCustomsBillAmt";
            this.MSCustomsBillAmt.ReadOnly = true;
            // 
            // MSCustomsCIFValue
            // 
            this.MSCustomsCIFValue.DataPropertyName = "MSCustomsCIFValue";
            this.MSCustomsCIFValue.HeaderText = "MSCustomsCIFValue";
            this.MSCustomsCIFValue.Name = "MSCustomsCIFValue";
            this.MSCustomsCIFValue.ReadOnly = true;
            // 
            // MSCustomsDuty
            // 
            this.MSCustomsDuty.DataPropertyName = "MSCustomsDuty";
            this.MSCustomsDuty.HeaderText = "MSCustomsDuty";
            this.MSCustomsDuty.Name = "MSCustomsDuty";
            this.MSCustomsDuty.ReadOnly = true;
            // 
            // MSCustomsTaxable
            // 
            this.MSCustomsTaxable.DataPropertyName = "MSCustomsTaxable";
            this.MSCustomsTaxable.HeaderText = "MSCustomsTaxable";
            this.MSCustomsTaxable.Name = "MSCustomsTaxable";
            this.MSCustomsTaxable.ReadOnly = true;
            // 
            // MSCustomsVAT
            // 
            this.MSCustomsVAT.DataPropertyName = "MSCustomsVAT";
            this.MSCustomsVAT.HeaderText = "MSCustomsVAT";
            this.MSCustomsVAT.Name = "MSCustomsVAT";
            this.MSCustomsVAT.ReadOnly = true;
            // 
            // MSCustomsOtherCharges
            // 
            this.MSCustomsOtherCharges.DataPropertyName = "MSCustomsOtherCharges";
            this.MSCustomsOtherCharges.HeaderText = "MSCustomsOtherCharges";
            this.MSCustomsOtherCharges.Name = "MSCustomsOtherCharges";
            this.MSCustomsOtherCharges.ReadOnly = true;
            // 
            // MSCustomsDefinite
            // 
            this.MSCustomsDefinite.DataPropertyName = "MSCustomsDefinite";
            this.MSCustomsDefinite.HeaderText = "MSCustomsDefinite";
            this.MSCustomsDefinite.Name = "MSCustomsDefinite";
            this.MSCustomsDefinite.ReadOnly = true;
            // 
            // MSCustomsMOP
            // 
            this.MSCustomsMOP.DataPropertyName = "MSCustomsMOP";
            this.MSCustomsMOP.HeaderText = "MSCustomsMOP";
            this.MSCustomsMOP.Name = "MSCustomsMOP";
            this.MSCustomsMOP.ReadOnly = true;
            // 
            // TransactionSingleTBLBindingSource
            // 
            this.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL";
            this.TransactionSingleTBLBindingSource.DataSource = this.DordaFenDBDataSet;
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
            this.TableAdapterManager.UsrPrmissTableAdapter = null;
            this.TableAdapterManager.VCRefHeadTableAdapter = null;
            this.TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            this.TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            this.TableAdapterManager.WIPStagesTableAdapter = null;
            this.TableAdapterManager.YearEndBalanceTBLTableAdapter = null;
            this.TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // TransactionsTBLTableAdapter
            // 
            this.TransactionsTBLTableAdapter.ClearBeforeFill = true;
            // 
            // TransactionSingleTBLTableAdapter
            // 
            this.TransactionSingleTBLTableAdapter.ClearBeforeFill = true;
            // 
            // RadioButton1
            // 
            this.RadioButton1.AutoSize = true;
            this.RadioButton1.Checked = true;
            this.RadioButton1.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RadioButton1.Location = new global::System.Drawing.Point(12, 48);
            this.RadioButton1.Name = "RadioButton1";
            this.RadioButton1.Size = new global::System.Drawing.Size(168, 24);
            this.RadioButton1.TabIndex = 19;
            this.RadioButton1.TabStop = true;
            this.RadioButton1.Text = "Paste Item List Only";
            this.RadioButton1.UseVisualStyleBackColor = true;
            // 
            // RadioButton2
            // 
            this.RadioButton2.AutoSize = true;
            this.RadioButton2.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RadioButton2.Location = new global::System.Drawing.Point(12, 78);
            this.RadioButton2.Name = "RadioButton2";
            this.RadioButton2.Size = new global::System.Drawing.Size(211, 24);
            this.RadioButton2.TabIndex = 20;
            this.RadioButton2.Text = "Paste Item List with Tittles";
            this.RadioButton2.UseVisualStyleBackColor = true;
            // 
            // Button4
            // 
            Button4.BackColor = global::System.Drawing.Color.Teal;
            Button4.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            Button4.FlatAppearance.BorderColor = global::System.Drawing.Color.White;
            Button4.FlatAppearance.BorderSize = 0;
            Button4.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            Button4.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            Button4.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            Button4.Font = new global::System.Drawing.Font("Arial", 14.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            Button4.ForeColor = global::System.Drawing.Color.White;
            Button4.Location = new global::System.Drawing.Point(227, 0);
            Button4.Name = "Button4";
            Button4.Size = new global::System.Drawing.Size(79, 33);
            Button4.TabIndex = 414;
            Button4.Text = "X";
            Button4.UseVisualStyleBackColor = false;
            // 
            // MoveLbl
            // 
            MoveLbl.BackColor = global::System.Drawing.Color.Teal;
            MoveLbl.Dock = global::System.Windows.Forms.DockStyle.Top;
            MoveLbl.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            MoveLbl.ForeColor = global::System.Drawing.Color.White;
            MoveLbl.Location = new global::System.Drawing.Point(0, 0);
            MoveLbl.Name = "MoveLbl";
            MoveLbl.Size = new global::System.Drawing.Size(305, 33);
            MoveLbl.TabIndex = 415;
            MoveLbl.Text = "  Paste";
            MoveLbl.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // PasteBtn
            // 
            PasteBtn.BackColor = global::System.Drawing.Color.Teal;
            PasteBtn.FlatAppearance.BorderColor = global::System.Drawing.Color.Black;
            PasteBtn.FlatAppearance.BorderSize = 0;
            PasteBtn.FlatAppearance.MouseDownBackColor = global::System.Drawing.Color.Olive;
            PasteBtn.FlatAppearance.MouseOverBackColor = global::System.Drawing.Color.Olive;
            PasteBtn.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            PasteBtn.ForeColor = global::System.Drawing.Color.White;
            PasteBtn.Location = new global::System.Drawing.Point(93, 121);
            PasteBtn.Name = "PasteBtn";
            PasteBtn.Size = new global::System.Drawing.Size(129, 28);
            PasteBtn.TabIndex = 413;
            PasteBtn.Text = "Paste";
            PasteBtn.UseVisualStyleBackColor = false;
            // 
            // PasteFrm
            // 
            this.AutoScaleDimensions = new global::System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = global::System.Drawing.SystemColors.ActiveCaption;
            this.ClientSize = new global::System.Drawing.Size(305, 166);
            this.Controls.Add(Button4);
            this.Controls.Add(MoveLbl);
            this.Controls.Add(PasteBtn);
            this.Controls.Add(this.RadioButton2);
            this.Controls.Add(this.RadioButton1);
            this.Controls.Add(this.TransactionSingleTBLDataGridView);
            this.Controls.Add(this.FillByMSBranchMSVoucherNameMSInvNoToolStrip);
            this.Controls.Add(this.FillByMBranchMVoucherNameMInvNoToolStrip);
            this.Controls.Add(this.TransactionsTBLDataGridView);
            this.Controls.Add(this.FillByUserNameToolStrip);
            this.Controls.Add(CopyVoucherNumberLabel);
            this.Controls.Add(this.CopyVoucherNumberTextBox);
            this.Controls.Add(CopyVoucherLabel);
            this.Controls.Add(this.CopyVoucherTextBox);
            this.Controls.Add(CopyBranchLabel);
            this.Controls.Add(this.CopyBranchTextBox);
            this.Controls.Add(UserNameLabel);
            this.Controls.Add(this.UserNameTextBox);
            this.Controls.Add(this.UserAcc2BindingNavigator);
            this.FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.None;
            this.Icon = (global::System.Drawing.Icon)resources.GetObject("$this.Icon");
            this.Name = "PasteFrm";
            this.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "PasteFrm";
            ((global::System.ComponentModel.ISupportInitialize)(this.UserAcc2BindingNavigator)).EndInit();
            this.UserAcc2BindingNavigator.ResumeLayout(false);
            this.UserAcc2BindingNavigator.PerformLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.UserAcc2BindingSource)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).EndInit();
            this.FillByUserNameToolStrip.ResumeLayout(false);
            this.FillByUserNameToolStrip.PerformLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.TransactionsTBLDataGridView)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.TransactionsTBLBindingSource)).EndInit();
            this.FillByMBranchMVoucherNameMInvNoToolStrip.ResumeLayout(false);
            this.FillByMBranchMVoucherNameMInvNoToolStrip.PerformLayout();
            this.FillByMSBranchMSVoucherNameMSInvNoToolStrip.ResumeLayout(false);
            this.FillByMSBranchMSVoucherNameMSInvNoToolStrip.PerformLayout();
            ((global::System.ComponentModel.ISupportInitialize)(this.TransactionSingleTBLDataGridView)).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)(this.TransactionSingleTBLBindingSource)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
    }
}
