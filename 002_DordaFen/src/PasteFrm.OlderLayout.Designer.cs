using        Microsoft.VisualBasic;
using        Microsoft.VisualBasic.CompilerServices;
using        System;
using        System.CodeDom.Compiler;
using        System.ComponentModel;
using        System.Data;
using        System.Diagnostics;
using        System.Drawing;
using        System.Runtime.CompilerServices;
using        System.Windows.Forms;
namespace DordaFen
{
    [DesignerGenerated()]
    public partial class PasteFrm : System.Windows.Forms.Form
    {

        // Form overrides dispose to clean up the component list.
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        // Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(PasteFrm));
            DordaFenDBDataSet = new DordaFenDBDataSet();
            UserAcc2BindingSource = new System.Windows.Forms.BindingSource(components);
            UserAcc2TableAdapter = new DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter();
            TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
            UserAcc2BindingNavigator = new System.Windows.Forms.BindingNavigator(components);
            BindingNavigatorAddNewItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorCountItem = new System.Windows.Forms.ToolStripLabel();
            BindingNavigatorDeleteItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorMoveFirstItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorMovePreviousItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorSeparator = new System.Windows.Forms.ToolStripSeparator();
            BindingNavigatorPositionItem = new System.Windows.Forms.ToolStripTextBox();
            BindingNavigatorSeparator1 = new System.Windows.Forms.ToolStripSeparator();
            BindingNavigatorMoveNextItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorMoveLastItem = new System.Windows.Forms.ToolStripButton();
            BindingNavigatorSeparator2 = new System.Windows.Forms.ToolStripSeparator();
            UserAcc2BindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            UserNameTextBox = new System.Windows.Forms.TextBox();
            CopyBranchTextBox = new System.Windows.Forms.TextBox();
            CopyVoucherTextBox = new System.Windows.Forms.TextBox();
            CopyVoucherNumberTextBox = new System.Windows.Forms.TextBox();
            FillByUserNameToolStrip = new System.Windows.Forms.ToolStrip();
            UserNameToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            UserNameToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            FillByUserNameToolStripButton = new System.Windows.Forms.ToolStripButton();
            ToolStripButton1 = new System.Windows.Forms.ToolStripButton();
            TransactionsTBLBindingSource = new System.Windows.Forms.BindingSource(components);
            TransactionsTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter();
            TransactionsTBLDataGridView = new System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn111 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn112 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn113 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn114 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn115 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn116 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn117 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn118 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn119 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn120 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn121 = new System.Windows.Forms.DataGridViewButtonColumn();
            DataGridViewTextBoxColumn122 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn123 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn124 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn125 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn126 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn127 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn128 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn129 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn130 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn131 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn132 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn133 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn134 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn135 = new System.Windows.Forms.DataGridViewButtonColumn();
            DataGridViewTextBoxColumn136 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn137 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn138 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn139 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn140 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn141 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn142 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn143 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn144 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn145 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn146 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn147 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ((System.ComponentModel.ISupportInitialize)UserAcc2BindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)UserAcc2BindingNavigator).BeginInit();
            UserAcc2BindingNavigator.SuspendLayout();
            FillByUserNameToolStrip.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLDataGridView).BeginInit();
            SuspendLayout();
            // 
            // DordaFenDBDataSet
            // 
            DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // UserAcc2BindingSource
            // 
            UserAcc2BindingSource.DataMember = "UserAcc2";
            UserAcc2BindingSource.DataSource = DordaFenDBDataSet;
            // 
            // UserAcc2TableAdapter
            // 
            UserAcc2TableAdapter.ClearBeforeFill = true;
            // 
            // TableAdapterManager
            // 
            TableAdapterManager.ArticleTableAdapter = null;
            TableAdapterManager.BackupSchedulerTableAdapter = null;
            TableAdapterManager.BarcodeGenTableAdapter = null;
            TableAdapterManager.BillWiseTableAdapter = null;
            TableAdapterManager.CashTableAdapter = null;
            TableAdapterManager.ChequeEntryTableAdapter = null;
            TableAdapterManager.COATableAdapter = null;
            TableAdapterManager.ColorTableAdapter = null;
            TableAdapterManager.COMPANYTableAdapter = null;
            TableAdapterManager.CompanyTableAdapter = null;
            TableAdapterManager.CountryTableAdapter = null;
            TableAdapterManager.CreditCardClearanceTableAdapter = null;
            TableAdapterManager.CreditCardTableAdapter = null;
            TableAdapterManager.CreditorsTBLTableAdapter = null;
            TableAdapterManager.DeliveryChallanAmountsTableAdapter = null;
            TableAdapterManager.DeliveryChallanDetailsTableAdapter = null;
            TableAdapterManager.DeliveryChallanSummaryTableAdapter = null;
            TableAdapterManager.DeliveryChallanTmpDetailsTableAdapter = null;
            TableAdapterManager.DeliveryChallanTmpSummaryTableAdapter = null;
            TableAdapterManager.DistrictTableAdapter = null;
            TableAdapterManager.EmployeeInformationTableAdapter = null;
            TableAdapterManager.EndingStockTableAdapter = null;
            TableAdapterManager.ERP_AccountingOptionsTableAdapter = null;
            TableAdapterManager.ERP_AccountingPipelineTableAdapter = null;
            TableAdapterManager.ERP_AccountingPipelineType2ApprovedTableAdapter = null;
            TableAdapterManager.ERP_AccountingPipelineType2PendingTableAdapter = null;
            TableAdapterManager.ERP_AccountingPipelineType3PendingTableAdapter = null;
            TableAdapterManager.ERP_AccountingPipelineType3RejectedTableAdapter = null;
            TableAdapterManager.ERP_AccountingPipelineType3TmpTableAdapter = null;
            TableAdapterManager.ERP_AccountingPipelineType4ApprovedTableAdapter = null;
            TableAdapterManager.ERP_AccountingPipelineType4PendingTableAdapter = null;
            TableAdapterManager.ERP_AccountingPipelineType4RejectedTableAdapter = null;
            TableAdapterManager.ERP_AccountingPipelineType5DraftTableAdapter = null;
            TableAdapterManager.ERP_AccountingPipelineType5PendingTableAdapter = null;
            TableAdapterManager.ERP_AccountingPipelineType5RejectedTableAdapter = null;
            TableAdapterManager.ERP_AccountingPipelineTypeSetupTableAdapter = null;
            TableAdapterManager.ERP_AccountingPipelineTypeTableAdapter = null;
            TableAdapterManager.ERP_AgeingTableAdapter = null;
            TableAdapterManager.ERP_ApprovalSystemTableAdapter = null;
            TableAdapterManager.ERP_BillTableAdapter = null;
            TableAdapterManager.ERP_BranchSetupTableAdapter = null;
            TableAdapterManager.ERP_ChequeTransactionTableAdapter = null;
            TableAdapterManager.ERP_CollectionSlabTableAdapter = null;
            TableAdapterManager.ERP_COMPANYTableAdapter = null;
            TableAdapterManager.ERP_CustomerAccountingTableAdapter = null;
            TableAdapterManager.ERP_CustomerAgentTableAdapter = null;
            TableAdapterManager.ERP_CustomerControlSetupTableAdapter = null;
            TableAdapterManager.ERP_CustomerIssueReceiptTableAdapter = null;
            TableAdapterManager.ERP_CustomerOrderTableAdapter = null;
            TableAdapterManager.ERP_CustomerProfileTableAdapter = null;
            TableAdapterManager.ERP_CustomerReferenceTableAdapter = null;
            TableAdapterManager.ERP_CustomerTmpIssueReceiptTableAdapter = null;
            TableAdapterManager.ERP_CustomerTransactionTableAdapter = null;
            TableAdapterManager.ERP_CustomerVehicleTableAdapter = null;
            TableAdapterManager.ERP_DayBookTableAdapter = null;
            TableAdapterManager.ERP_DayOpenCloseTableAdapter = null;
            TableAdapterManager.ERP_EmployeeCustomerTableAdapter = null;
            TableAdapterManager.ERP_EmployeeTableAdapter = null;
            TableAdapterManager.ERP_EmployeeTmpIssueReceiptTableAdapter = null;
            TableAdapterManager.ERP_EmployeeTransactionTableAdapter = null;
            TableAdapterManager.ERP_EMPSetupTableAdapter = null;
            TableAdapterManager.ERP_ExpenseSetupTableAdapter = null;
            TableAdapterManager.ERP_ExpTransactionTableAdapter = null;
            TableAdapterManager.ERP_FinancialYearTableAdapter = null;
            TableAdapterManager.ERP_FixedAssetsTableAdapter = null;
            TableAdapterManager.ERP_GroupSetupTableAdapter = null;
            TableAdapterManager.ERP_InterCompanyTransactionTableAdapter = null;
            TableAdapterManager.ERP_InventoryAdjustmentTableAdapter = null;
            TableAdapterManager.ERP_InventoryAccountingTableAdapter = null;
            TableAdapterManager.ERP_InventoryOpeningControlSetupTableAdapter = null;
            TableAdapterManager.ERP_InventoryOptionsTableAdapter = null;
            TableAdapterManager.ERP_InventoryOptionsTmpTableAdapter = null;
            TableAdapterManager.ERP_InventoryTransactionsTableAdapter = null;
            TableAdapterManager.ERP_ItemProfileTableAdapter = null;
            TableAdapterManager.ERP_ItemReferenceTableAdapter = null;
            TableAdapterManager.ERP_ItemSerialTableAdapter = null;
            TableAdapterManager.ERP_ItemsInitialNLandedPriceTableAdapter = null;
            TableAdapterManager.ERP_ItemsPurchaseTableAdapter = null;
            TableAdapterManager.ERP_ItemsVatTableAdapter = null;
            TableAdapterManager.ERP_JournalTableAdapter = null;
            TableAdapterManager.ERP_LocationControlSetupTableAdapter = null;
            TableAdapterManager.ERP_MarketingTransactionTableAdapter = null;
            TableAdapterManager.ERP_PackageTableAdapter = null;
            TableAdapterManager.ERP_ProfitAndLossTableAdapter = null;
            TableAdapterManager.ERP_ReportTempleteTableAdapter = null;
            TableAdapterManager.ERP_RoomsTableAdapter = null;
            TableAdapterManager.ERP_SalesPriceTableAdapter = null;
            TableAdapterManager.ERP_SalesPurchaseStatementTableAdapter = null;
            TableAdapterManager.ERP_SalesPurchaseUserSetupTableAdapter = null;
            TableAdapterManager.ERP_SendingSmsTableAdapter = null;
            TableAdapterManager.ERP_StorageTableAdapter = null;
            TableAdapterManager.ERP_SubGroupSetupTableAdapter = null;
            TableAdapterManager.ERP_SubSubGroupSetupTableAdapter = null;
            TableAdapterManager.ERP_SupplierAccountingTableAdapter = null;
            TableAdapterManager.ERP_SupplierAgentTableAdapter = null;
            TableAdapterManager.ERP_SupplierControlSetupTableAdapter = null;
            TableAdapterManager.ERP_SupplierProfileTableAdapter = null;
            TableAdapterManager.ERP_SupplierRawMaterialTableAdapter = null;
            TableAdapterManager.ERP_SupplierTmpIssueReceiptTableAdapter = null;
            TableAdapterManager.ERP_SupplierTransactionTableAdapter = null;
            TableAdapterManager.ERP_TaxManagementTableAdapter = null;
            TableAdapterManager.ERP_TaxSetupTableAdapter = null;
            TableAdapterManager.ERP_TaxTransactionTableAdapter = null;
            TableAdapterManager.ERP_TYPETableAdapter = null;
            TableAdapterManager.ERP_UnitSetupTableAdapter = null;
            TableAdapterManager.ERP_UNITTableAdapter = null;
            TableAdapterManager.ERP_UnitTransactionTableAdapter = null;
            TableAdapterManager.ERP_UserBranchTableAdapter = null;
            TableAdapterManager.ERP_UserLogTableAdapter = null;
            TableAdapterManager.ERP_UserRoleManagementTableAdapter = null;
            TableAdapterManager.ERP_UserTableAdapter = null;
            TableAdapterManager.ERP_WarehouseTableAdapter = null;
            TableAdapterManager.ERP_XenditPaymentTableAdapter = null;
            TableAdapterManager.ExpAmountTableAdapter = null;
            TableAdapterManager.ExpenseSummaryTableAdapter = null;
            TableAdapterManager.ExpenseTableAdapter = null;
            TableAdapterManager.GrantTableNamesTableAdapter = null;
            TableAdapterManager.InvoiceSummaryTableAdapter = null;
            TableAdapterManager.Invoice_TmpTableAdapter = null;
            TableAdapterManager.ItemsAccBalTableAdapter = null;
            TableAdapterManager.LedgerTableAdapter = null;
            TableAdapterManager.MakeChequeTableAdapter = null;
            TableAdapterManager.OpeningPeriodTableAdapter = null;
            TableAdapterManager.OrderSummaryTableAdapter = null;
            TableAdapterManager.PAYMENT01TableAdapter = null;
            TableAdapterManager.PURCHASERETURNTableAdapter = null;
            TableAdapterManager.PURCHASETableAdapter = null;
            TableAdapterManager.RECEIPT01TableAdapter = null;
            TableAdapterManager.RoleSetupNewTableAdapter = null;
            TableAdapterManager.RoleSetupTableAdapter = null;
            TableAdapterManager.RootTableAdapter = null;
            TableAdapterManager.RoutingTableAdapter = null;
            TableAdapterManager.RowsAddDeleteTableAdapter = null;
            TableAdapterManager.RURPOAmounTableAdapter = null;
            TableAdapterManager.RURPODetailTableAdapter = null;
            TableAdapterManager.RURPOSummaryTableAdapter = null;
            TableAdapterManager.SALESANDPURCHASERTableAdapter = null;
            TableAdapterManager.SALESRETURNTableAdapter = null;
            TableAdapterManager.SALESTableAdapter = null;
            TableAdapterManager.SettingsTableAdapter = null;
            TableAdapterManager.Size_LengthTableAdapter = null;
            TableAdapterManager.SupplierBillTableAdapter = null;
            TableAdapterManager.SupplierNewTableAdapter = null;
            TableAdapterManager.SupplierTableAdapter = null;
            TableAdapterManager.SubCategoryTableAdapter = null;
            TableAdapterManager.TblAllBranchTableAdapter = null;
            TableAdapterManager.TblAllTableAdapter = null;
            TableAdapterManager.TblBrowsePathTableAdapter = null;
            TableAdapterManager.TblCrTableAdapter = null;
            TableAdapterManager.TblDbTableAdapter = null;
            TableAdapterManager.TblDepTableAdapter = null;
            TableAdapterManager.TblEmployeeTableAdapter = null;
            TableAdapterManager.TblEntryTypesTableAdapter = null;
            TableAdapterManager.TLB_LCTransactionTableAdapter = null;
            TableAdapterManager.UPDATE_CheckSTNTableAdapter = null;
            TableAdapterManager.UserAcc2TableAdapter = UserAcc2TableAdapter;
            TableAdapterManager.UserAccTableAdapter = null;
            TableAdapterManager.UserMenuNameTableAdapter = null;
            TableAdapterManager.UserRoleTableAdapter = null;
            TableAdapterManager.VATTableAdapter = null;
            TableAdapterManager.VoucherEntry2TableAdapter = null;
            TableAdapterManager.VoucherEntryBatchNoTableAdapter = null;
            TableAdapterManager.VoucherEntryTableAdapter = null;
            // 
            // UserAcc2BindingNavigator
            // 
            UserAcc2BindingNavigator.AddNewItem = BindingNavigatorAddNewItem;
            UserAcc2BindingNavigator.BindingSource = UserAcc2BindingSource;
            UserAcc2BindingNavigator.CountItem = BindingNavigatorCountItem;
            UserAcc2BindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            UserAcc2BindingNavigator.ImageScalingSize = new System.Drawing.Size(24, 24);
            UserAcc2BindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { UserAcc2BindingNavigatorSaveItem, BindingNavigatorAddNewItem, BindingNavigatorCountItem, BindingNavigatorDeleteItem, BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2 });
            UserAcc2BindingNavigator.Location = new System.Drawing.Point(0, 0);
            UserAcc2BindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            UserAcc2BindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            UserAcc2BindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            UserAcc2BindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            UserAcc2BindingNavigator.Name = "UserAcc2BindingNavigator";
            UserAcc2BindingNavigator.PositionItem = BindingNavigatorPositionItem;
            UserAcc2BindingNavigator.Size = new System.Drawing.Size(937, 31);
            UserAcc2BindingNavigator.TabIndex = 0;
            UserAcc2BindingNavigator.Text = "BindingNavigator1";
            // 
            // BindingNavigatorAddNewItem
            // 
            BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorAddNewItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
            BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorAddNewItem.Size = new System.Drawing.Size(29, 28);
            BindingNavigatorAddNewItem.Text = "Add new";
            // 
            // BindingNavigatorCountItem
            // 
            BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
            BindingNavigatorCountItem.Size = new System.Drawing.Size(44, 28);
            BindingNavigatorCountItem.Text = "of {0}";
            BindingNavigatorCountItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            BindingNavigatorCountItem.ToolTipText = "Total number of items";
            // 
            // BindingNavigatorDeleteItem
            // 
            BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorDeleteItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
            BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorDeleteItem.Size = new System.Drawing.Size(29, 28);
            BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // BindingNavigatorMoveFirstItem
            // 
            BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveFirstItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(29, 28);
            BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMovePreviousItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
            BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMovePreviousItem.Size = new System.Drawing.Size(29, 28);
            BindingNavigatorMovePreviousItem.Text = "Move previous";
            // 
            // BindingNavigatorSeparator
            // 
            BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
            BindingNavigatorSeparator.Size = new System.Drawing.Size(6, 31);
            // 
            // BindingNavigatorPositionItem
            // 
            BindingNavigatorPositionItem.AccessibleName = "Position";
            BindingNavigatorPositionItem.AutoSize = false;
            BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
            BindingNavigatorPositionItem.Size = new System.Drawing.Size(50, 23);
            BindingNavigatorPositionItem.Text = "0";
            BindingNavigatorPositionItem.ToolTipText = "Current position";
            // 
            // BindingNavigatorSeparator1
            // 
            BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
            BindingNavigatorSeparator1.Size = new System.Drawing.Size(6, 31);
            // 
            // BindingNavigatorMoveNextItem
            // 
            BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveNextItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
            BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(29, 28);
            BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveLastItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
            BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveLastItem.Size = new System.Drawing.Size(29, 28);
            BindingNavigatorMoveLastItem.Text = "Move last";
            // 
            // BindingNavigatorSeparator2
            // 
            BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            BindingNavigatorSeparator2.Size = new System.Drawing.Size(6, 31);
            // 
            // UserAcc2BindingNavigatorSaveItem
            // 
            UserAcc2BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            UserAcc2BindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("UserAcc2BindingNavigatorSaveItem.Image");
            UserAcc2BindingNavigatorSaveItem.Name = "UserAcc2BindingNavigatorSaveItem";
            UserAcc2BindingNavigatorSaveItem.RightToLeftAutoMirrorImage = true;
            UserAcc2BindingNavigatorSaveItem.Size = new System.Drawing.Size(29, 28);
            UserAcc2BindingNavigatorSaveItem.Text = "Save Data";
            // 
            // UserNameTextBox
            // 
            UserNameTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 12.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            UserNameTextBox.Location = new System.Drawing.Point(49, 111);
            UserNameTextBox.Name = "UserNameTextBox";
            UserNameTextBox.ReadOnly = true;
            UserNameTextBox.Size = new System.Drawing.Size(336, 29);
            UserNameTextBox.TabIndex = 5;
            // 
            // CopyBranchTextBox
            // 
            CopyBranchTextBox.Location = new System.Drawing.Point(58, 55);
            CopyBranchTextBox.Name = "CopyBranchTextBox";
            CopyBranchTextBox.ReadOnly = true;
            CopyBranchTextBox.Size = new System.Drawing.Size(100, 27);
            CopyBranchTextBox.TabIndex = 8;
            CopyBranchTextBox.Visible = false;
            // 
            // CopyVoucherTextBox
            // 
            CopyVoucherTextBox.Location = new System.Drawing.Point(58, 96);
            CopyVoucherTextBox.Name = "CopyVoucherTextBox";
            CopyVoucherTextBox.ReadOnly = true;
            CopyVoucherTextBox.Size = new System.Drawing.Size(100, 27);
            CopyVoucherTextBox.TabIndex = 9;
            CopyVoucherTextBox.Visible = false;
            // 
            // CopyVoucherNumberTextBox
            // 
            CopyVoucherNumberTextBox.Location = new System.Drawing.Point(478, 55);
            CopyVoucherNumberTextBox.Name = "CopyVoucherNumberTextBox";
            CopyVoucherNumberTextBox.ReadOnly = true;
            CopyVoucherNumberTextBox.Size = new System.Drawing.Size(100, 27);
            CopyVoucherNumberTextBox.TabIndex = 10;
            CopyVoucherNumberTextBox.Visible = false;
            // 
            // FillByUserNameToolStrip
            // 
            FillByUserNameToolStrip.ImageScalingSize = new System.Drawing.Size(24, 24);
            FillByUserNameToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { UserNameToolStripLabel, UserNameToolStripTextBox, FillByUserNameToolStripButton, ToolStripButton1 });
            FillByUserNameToolStrip.Location = new System.Drawing.Point(0, 31);
            FillByUserNameToolStrip.Name = "FillByUserNameToolStrip";
            FillByUserNameToolStrip.Size = new System.Drawing.Size(937, 31);
            FillByUserNameToolStrip.TabIndex = 6;
            FillByUserNameToolStrip.Text = "FillByUserName1";
            // 
            // UserNameToolStripLabel
            // 
            UserNameToolStripLabel.Name = "UserNameToolStripLabel";
            UserNameToolStripLabel.Size = new System.Drawing.Size(84, 28);
            UserNameToolStripLabel.Text = "UserName:";
            // 
            // UserNameToolStripTextBox
            // 
            UserNameToolStripTextBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            UserNameToolStripTextBox.Name = "UserNameToolStripTextBox";
            UserNameToolStripTextBox.Size = new System.Drawing.Size(200, 31);
            // 
            // FillByUserNameToolStripButton
            // 
            FillByUserNameToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            FillByUserNameToolStripButton.Image = (System.Drawing.Image)resources.GetObject("FillByUserNameToolStripButton.Image");
            FillByUserNameToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta;
            FillByUserNameToolStripButton.Name = "FillByUserNameToolStripButton";
            FillByUserNameToolStripButton.Size = new System.Drawing.Size(67, 28);
            FillByUserNameToolStripButton.Text = "Display";
            // 
            // ToolStripButton1
            // 
            ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            ToolStripButton1.Image = (System.Drawing.Image)resources.GetObject("ToolStripButton1.Image");
            ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta;
            ToolStripButton1.Name = "ToolStripButton1";
            ToolStripButton1.Size = new System.Drawing.Size(38, 28);
            ToolStripButton1.Text = "Exit";
            // 
            // TransactionsTBLBindingSource
            // 
            TransactionsTBLBindingSource.DataMember = "TransactionsTBL";
            TransactionsTBLBindingSource.DataSource = DordaFenDBDataSet;
            // 
            // TransactionsTBLTableAdapter
            // 
            TransactionsTBLTableAdapter.ClearBeforeFill = true;
            // 
            // TransactionsTBLDataGridView
            // 
            TransactionsTBLDataGridView.AutoGenerateColumns = false;
            TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TransactionsTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { DataGridViewTextBoxColumn111, DataGridViewTextBoxColumn112, DataGridViewTextBoxColumn113, DataGridViewTextBoxColumn114, DataGridViewTextBoxColumn115, DataGridViewTextBoxColumn116, DataGridViewTextBoxColumn117, DataGridViewTextBoxColumn118, DataGridViewTextBoxColumn119, DataGridViewTextBoxColumn120, DataGridViewTextBoxColumn121, DataGridViewTextBoxColumn122, DataGridViewTextBoxColumn123, DataGridViewTextBoxColumn124, DataGridViewTextBoxColumn125, DataGridViewTextBoxColumn126, DataGridViewTextBoxColumn127, DataGridViewTextBoxColumn128, DataGridViewTextBoxColumn129, DataGridViewTextBoxColumn130, DataGridViewTextBoxColumn131, DataGridViewTextBoxColumn132, DataGridViewTextBoxColumn133, DataGridViewTextBoxColumn134, DataGridViewTextBoxColumn135, DataGridViewTextBoxColumn136, DataGridViewTextBoxColumn137, DataGridViewTextBoxColumn138, DataGridViewTextBoxColumn139, DataGridViewTextBoxColumn140, DataGridViewTextBoxColumn141, DataGridViewTextBoxColumn142, DataGridViewTextBoxColumn143, DataGridViewTextBoxColumn144, DataGridViewTextBoxColumn145, DataGridViewTextBoxColumn146, DataGridViewTextBoxColumn147 });
            TransactionsTBLDataGridView.DataSource = TransactionsTBLBindingSource;
            TransactionsTBLDataGridView.Location = new System.Drawing.Point(12, 145);
            TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView";
            TransactionsTBLDataGridView.Size = new System.Drawing.Size(1138, 391);
            TransactionsTBLDataGridView.TabIndex = 7;
            // 
            // DataGridViewTextBoxColumn111
            // 
            DataGridViewTextBoxColumn111.DataPropertyName = "TransactionId";
            DataGridViewTextBoxColumn111.HeaderText = "TransactionId";
            DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111";
            // 
            // DataGridViewTextBoxColumn112
            // 
            DataGridViewTextBoxColumn112.DataPropertyName = "Branch";
            DataGridViewTextBoxColumn112.HeaderText = "Branch";
            DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112";
            // 
            // DataGridViewTextBoxColumn113
            // 
            DataGridViewTextBoxColumn113.DataPropertyName = "AccCode";
            DataGridViewTextBoxColumn113.HeaderText = "AccCode";
            DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113";
            // 
            // DataGridViewTextBoxColumn114
            // 
            DataGridViewTextBoxColumn114.DataPropertyName = "AccName";
            DataGridViewTextBoxColumn114.HeaderText = "AccName";
            DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114";
            // 
            // DataGridViewTextBoxColumn115
            // 
            DataGridViewTextBoxColumn115.DataPropertyName = "ChequeNo";
            DataGridViewTextBoxColumn115.HeaderText = "ChequeNo";
            DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115";
            // 
            // DataGridViewTextBoxColumn116
            // 
            DataGridViewTextBoxColumn116.DataPropertyName = "TransactionNo";
            DataGridViewTextBoxColumn116.HeaderText = "TransactionNo";
            DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116";
            // 
            // DataGridViewTextBoxColumn117
            // 
            DataGridViewTextBoxColumn117.DataPropertyName = "TransactionDate";
            DataGridViewTextBoxColumn117.HeaderText = "TransactionDate";
            DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117";
            // 
            // DataGridViewTextBoxColumn118
            // 
            DataGridViewTextBoxColumn118.DataPropertyName = "MemoNo";
            DataGridViewTextBoxColumn118.HeaderText = "MemoNo";
            DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118";
            // 
            // DataGridViewTextBoxColumn119
            // 
            DataGridViewTextBoxColumn119.DataPropertyName = "HonoraryStatus";
            DataGridViewTextBoxColumn119.HeaderText = "HonoraryStatus";
            DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119";
            // 
            // DataGridViewTextBoxColumn120
            // 
            DataGridViewTextBoxColumn120.DataPropertyName = "TransactionType";
            DataGridViewTextBoxColumn120.HeaderText = "TransactionType";
            DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120";
            // 
            // DataGridViewTextBoxColumn121
            // 
            DataGridViewTextBoxColumn121.DataPropertyName = "Debit";
            DataGridViewTextBoxColumn121.HeaderText = "Debit";
            DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121";
            // 
            // DataGridViewTextBoxColumn122
            // 
            DataGridViewTextBoxColumn122.DataPropertyName = "Credit";
            DataGridViewTextBoxColumn122.HeaderText = "Credit";
            DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122";
            // 
            // DataGridViewTextBoxColumn123
            // 
            DataGridViewTextBoxColumn123.DataPropertyName = "DueDebit";
            DataGridViewTextBoxColumn123.HeaderText = "DueDebit";
            DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123";
            // 
            // DataGridViewTextBoxColumn124
            // 
            DataGridViewTextBoxColumn124.DataPropertyName = "DueCredit";
            DataGridViewTextBoxColumn124.HeaderText = "DueCredit";
            DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124";
            // 
            // DataGridViewTextBoxColumn125
            // 
            DataGridViewTextBoxColumn125.DataPropertyName = "SlNo";
            DataGridViewTextBoxColumn125.HeaderText = "SlNo";
            DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125";
            // 
            // DataGridViewTextBoxColumn126
            // 
            DataGridViewTextBoxColumn126.DataPropertyName = "SerialNo";
            DataGridViewTextBoxColumn126.HeaderText = "SerialNo";
            DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126";
            // 
            // DataGridViewTextBoxColumn127
            // 
            DataGridViewTextBoxColumn127.DataPropertyName = "VoucherNo";
            DataGridViewTextBoxColumn127.HeaderText = "VoucherNo";
            DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127";
            // 
            // DataGridViewTextBoxColumn128
            // 
            DataGridViewTextBoxColumn128.DataPropertyName = "EntryUser";
            DataGridViewTextBoxColumn128.HeaderText = "EntryUser";
            DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128";
            // 
            // DataGridViewTextBoxColumn129
            // 
            DataGridViewTextBoxColumn129.DataPropertyName = "EntryTime";
            DataGridViewTextBoxColumn129.HeaderText = "EntryTime";
            DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129";
            // 
            // DataGridViewTextBoxColumn130
            // 
            DataGridViewTextBoxColumn130.DataPropertyName = "TIN";
            DataGridViewTextBoxColumn130.HeaderText = "TIN";
            DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130";
            // 
            // DataGridViewTextBoxColumn131
            // 
            DataGridViewTextBoxColumn131.DataPropertyName = "RelatedTo";
            DataGridViewTextBoxColumn131.HeaderText = "RelatedTo";
            DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131";
            // 
            // DataGridViewTextBoxColumn132
            // 
            DataGridViewTextBoxColumn132.DataPropertyName = "Undone";
            DataGridViewTextBoxColumn132.HeaderText = "Undone";
            DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132";
            // 
            // DataGridViewTextBoxColumn133
            // 
            DataGridViewTextBoxColumn133.DataPropertyName = "Post";
            DataGridViewTextBoxColumn133.HeaderText = "Post";
            DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133";
            // 
            // DataGridViewTextBoxColumn134
            // 
            DataGridViewTextBoxColumn134.DataPropertyName = "Approval";
            DataGridViewTextBoxColumn134.HeaderText = "Approval";
            DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134";
            // 
            // DataGridViewTextBoxColumn135
            // 
            DataGridViewTextBoxColumn135.DataPropertyName = "Form";
            DataGridViewTextBoxColumn135.HeaderText = "Form";
            DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135";
            // 
            // DataGridViewTextBoxColumn136
            // 
            DataGridViewTextBoxColumn136.DataPropertyName = "Remarks";
            DataGridViewTextBoxColumn136.HeaderText = "Remarks";
            DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136";
            // 
            // DataGridViewTextBoxColumn137
            // 
            DataGridViewTextBoxColumn137.DataPropertyName = "SortOrder";
            DataGridViewTextBoxColumn137.HeaderText = "SortOrder";
            DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137";
            // 
            // DataGridViewTextBoxColumn138
            // 
            DataGridViewTextBoxColumn138.DataPropertyName = "ReferenceNo";
            DataGridViewTextBoxColumn138.HeaderText = "ReferenceNo";
            DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138";
            // 
            // DataGridViewTextBoxColumn139
            // 
            DataGridViewTextBoxColumn139.DataPropertyName = "EntryFlag";
            DataGridViewTextBoxColumn139.HeaderText = "EntryFlag";
            DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139";
            // 
            // DataGridViewTextBoxColumn140
            // 
            DataGridViewTextBoxColumn140.DataPropertyName = "DueClearedFlag";
            DataGridViewTextBoxColumn140.HeaderText = "DueClearedFlag";
            DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140";
            // 
            // DataGridViewTextBoxColumn141
            // 
            DataGridViewTextBoxColumn141.DataPropertyName = "YearName";
            DataGridViewTextBoxColumn141.HeaderText = "YearName";
            DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141";
            // 
            // DataGridViewTextBoxColumn142
            // 
            DataGridViewTextBoxColumn142.DataPropertyName = "ApprovedBy";
            DataGridViewTextBoxColumn142.HeaderText = "ApprovedBy";
            DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142";
            // 
            // DataGridViewTextBoxColumn143
            // 
            DataGridViewTextBoxColumn143.DataPropertyName = "ApprovedTime";
            DataGridViewTextBoxColumn143.HeaderText = "ApprovedTime";
            DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143";
            // 
            // DataGridViewTextBoxColumn144
            // 
            DataGridViewTextBoxColumn144.DataPropertyName = "EntrySource";
            DataGridViewTextBoxColumn144.HeaderText = "EntrySource";
            DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144";
            // 
            // DataGridViewTextBoxColumn145
            // 
            DataGridViewTextBoxColumn145.DataPropertyName = "ExpTransId";
            DataGridViewTextBoxColumn145.HeaderText = "ExpTransId";
            DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145";
            // 
            // DataGridViewTextBoxColumn146
            // 
            DataGridViewTextBoxColumn146.DataPropertyName = "OrderOfPosition";
            DataGridViewTextBoxColumn146.HeaderText = "OrderOfPosition";
            DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146";
            // 
            // DataGridViewTextBoxColumn147
            // 
            DataGridViewTextBoxColumn147.DataPropertyName = "RVoucherNo";
            DataGridViewTextBoxColumn147.HeaderText = "RVoucherNo";
            DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147";
            // 
            // PasteFrm
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(9.0f, 20.0f);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            ClientSize = new System.Drawing.Size(937, 543);
            Controls.Add(TransactionsTBLDataGridView);
            Controls.Add(FillByUserNameToolStrip);
            Controls.Add(CopyVoucherNumberTextBox);
            Controls.Add(CopyVoucherTextBox);
            Controls.Add(CopyBranchTextBox);
            Controls.Add(UserNameTextBox);
            Controls.Add(UserAcc2BindingNavigator);
            Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
            Name = "PasteFrm";
            Text = "Paste Setup";
            WindowState = System.Windows.Forms.FormWindowState.Maximized;
            ((System.ComponentModel.ISupportInitialize)UserAcc2BindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)UserAcc2BindingNavigator).EndInit();
            UserAcc2BindingNavigator.ResumeLayout(false);
            UserAcc2BindingNavigator.PerformLayout();
            FillByUserNameToolStrip.ResumeLayout(false);
            FillByUserNameToolStrip.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)TransactionsTBLDataGridView).EndInit();
            ResumeLayout(false);
            PerformLayout();
        }
        internal virtual DordaFenDBDataSet DordaFenDBDataSet { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual BindingSource UserAcc2BindingSource { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter UserAcc2TableAdapter { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DordaFenDBDataSetTableAdapters.TableAdapterManager TableAdapterManager { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual BindingNavigator UserAcc2BindingNavigator { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripButton BindingNavigatorAddNewItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripLabel BindingNavigatorCountItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripButton BindingNavigatorDeleteItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripButton BindingNavigatorMoveFirstItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripButton BindingNavigatorMovePreviousItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripSeparator BindingNavigatorSeparator { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripTextBox BindingNavigatorPositionItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripSeparator BindingNavigatorSeparator1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripButton BindingNavigatorMoveNextItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripButton BindingNavigatorMoveLastItem { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripSeparator BindingNavigatorSeparator2 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripButton UserAcc2BindingNavigatorSaveItem
        {
            get
            {
                return _UserAcc2BindingNavigatorSaveItem;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler d = UserAcc2BindingNavigatorSaveItem_Click;
                if (_UserAcc2BindingNavigatorSaveItem != null)
                    _UserAcc2BindingNavigatorSaveItem.Click -= d;
                _UserAcc2BindingNavigatorSaveItem = value;
                if (_UserAcc2BindingNavigatorSaveItem != null)
                    _UserAcc2BindingNavigatorSaveItem.Click += d;
            }
        }

        internal virtual TextBox UserNameTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual TextBox CopyBranchTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual TextBox CopyVoucherTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual TextBox CopyVoucherNumberTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStrip FillByUserNameToolStrip { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripLabel UserNameToolStripLabel { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual ToolStripTextBox UserNameToolStripTextBox { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }

        internal virtual ToolStripButton FillByUserNameToolStripButton
        {
            get
            {
                return _FillByUserNameToolStripButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler d = FillByUserNameToolStripButton_Click;
                if (_FillByUserNameToolStripButton != null)
                    _FillByUserNameToolStripButton.Click -= d;
                _FillByUserNameToolStripButton = value;
                if (_FillByUserNameToolStripButton != null)
                    _FillByUserNameToolStripButton.Click += d;
            }
        }

        internal virtual ToolStripButton ToolStripButton1 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual BindingSource TransactionsTBLBindingSource { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter TransactionsTBLTableAdapter { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridView TransactionsTBLDataGridView { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn111 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn112 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn113 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn114 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn115 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn116 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn117 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn118 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn119 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn120 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewButtonColumn DataGridViewTextBoxColumn121 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn122 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn123 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn124 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn125 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn126 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn127 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn128 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn129 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn130 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn131 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn132 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn133 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn134 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewButtonColumn DataGridViewTextBoxColumn135 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn136 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn137 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn138 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn139 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn140 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn141 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn142 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn143 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn144 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn145 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn146 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn147 { get; [MethodImpl(MethodImplOptions.Synchronized)] set; }
    }
}
