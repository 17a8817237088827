namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
    public partial class ProjectDashboard : global::System.Windows.Forms.Form
    {
        private global::System.ComponentModel.IContainer components;

        private global::DordaFen.DordaFenDBDataSet _DordaFenDBDataSet;

        private global::System.Windows.Forms.BindingSource _ProjectHeadBindingSource;

        private global::DordaFen.DordaFenDBDataSetTableAdapters.ProjectHeadTableAdapter _ProjectHeadTableAdapter;

        private global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager _TableAdapterManager;

        private global::System.Windows.Forms.BindingNavigator _ProjectHeadBindingNavigator;

        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorAddNewItem;

        private global::System.Windows.Forms.ToolStripLabel _BindingNavigatorCountItem;

        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorDeleteItem;

        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveFirstItem;

        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMovePreviousItem;

        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator;

        private global::System.Windows.Forms.ToolStripTextBox _BindingNavigatorPositionItem;

        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator1;

        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveNextItem;

        private global::System.Windows.Forms.ToolStripButton _BindingNavigatorMoveLastItem;

        private global::System.Windows.Forms.ToolStripSeparator _BindingNavigatorSeparator2;

        private global::System.Windows.Forms.ToolStripButton _ProjectHeadBindingNavigatorSaveItem;

        private global::System.Windows.Forms.Button _Button27;

        private global::System.Windows.Forms.Button _inprogresscount;

        private global::System.Windows.Forms.Button _inProgressBtn;

        private global::System.Windows.Forms.Button _Button2;

        private global::System.Windows.Forms.Button _pendingcound;

        private global::System.Windows.Forms.Button _PendingBtn;

        private global::System.Windows.Forms.Button _Button5;

        private global::System.Windows.Forms.Button _completedcount;

        private global::System.Windows.Forms.Button _CompletedBtn;

        private global::System.Windows.Forms.Button _Button10;

        private global::System.Windows.Forms.Button _onholdcount;

        private global::System.Windows.Forms.Button _HoldBtn;

        private global::System.Windows.Forms.Button _Button13;

        private global::System.Windows.Forms.Button _returnedcount;

        private global::System.Windows.Forms.Button _ReturnedBtn;

        private global::System.Windows.Forms.ToolStrip _FillByProjectStatusToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectStatusToolStripLabel;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectStatusToolStripTextBox;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectStatusToolStripButton;

        private global::System.Windows.Forms.Button _CountBtn;

        private global::System.Windows.Forms.DataGridView _ProjectHeadDataGridView;

        private global::System.Windows.Forms.Label _FinishedPerLabel1;

        private global::System.Windows.Forms.Label _ProjectReferenceLabel1;

        private global::System.Windows.Forms.Label _ProjectSupervaisorLabel1;

        private global::System.Windows.Forms.Label _ProjectEstimatedAmountLabel1;

        private global::System.Windows.Forms.Label _ProjectActulDateLabel1;

        private global::System.Windows.Forms.Label _ProjectEndDateLabel1;

        private global::System.Windows.Forms.Label _ProjectStartDateLabel1;

        private global::System.Windows.Forms.Label _ProjectLocationLabel1;

        private global::System.Windows.Forms.Label _ProjectCustomerAddressLabel1;

        private global::System.Windows.Forms.Button _Button1;

        private global::System.Windows.Forms.Button _allcount;

        private global::System.Windows.Forms.Button _allbtn;

        private global::System.Windows.Forms.ToolStrip _FillByStatusBranchToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectStatusToolStripLabel1;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectStatusToolStripTextBox1;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox;

        private global::System.Windows.Forms.ToolStripButton _FillByStatusBranchToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByBranchToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel1;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox1;

        private global::System.Windows.Forms.ToolStripButton _FillByBranchToolStripButton;

        private global::System.Windows.Forms.ComboBox _ItemSearchModeComboBox;

        private global::System.Windows.Forms.TextBox _SearchText2;

        private global::System.Windows.Forms.Button _Button29;

        private global::System.Windows.Forms.Button _DeleteBtn;

        private global::System.Windows.Forms.Button _EditBtn;

        private global::System.Windows.Forms.Button _NewBtn;

        private global::System.Windows.Forms.Label _ProjectDetailsLabel1;

        private global::System.Windows.Forms.Button _Button7;

        private global::System.Windows.Forms.Button _close2;

        private global::System.Windows.Forms.Timer _Timer1;

        private global::System.Windows.Forms.Button _inventoryvalue;

        private global::System.Windows.Forms.Button _AddInventorybtn;

        private global::System.Windows.Forms.Button _Viewinventorybtn;

        private global::System.Windows.Forms.TextBox _ProjVcNoTextBox;

        private global::System.Windows.Forms.Button _paymentviewbtn;

        private global::System.Windows.Forms.Button _PaymentAdd;

        private global::System.Windows.Forms.Button _paymentvalue;

        private global::System.Windows.Forms.Button _invoiceviewbtn;

        private global::System.Windows.Forms.Button _addinvbtn;

        private global::System.Windows.Forms.Button _invvalue;

        private global::System.Windows.Forms.Button _Receiptviebtn;

        private global::System.Windows.Forms.Button _addreceipt;

        private global::System.Windows.Forms.Button _receiptvalue;

        private global::System.Windows.Forms.Button _Button8;

        private global::System.Windows.Forms.Button _calcbtn;

        private global::System.Windows.Forms.Button _SearchBtnn;

        private global::System.Windows.Forms.ToolStrip _FillByProjVcNoToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjVcNoToolStripLabel;

        private global::System.Windows.Forms.ToolStripTextBox _ProjVcNoToolStripTextBox;

        private global::System.Windows.Forms.ToolStripButton _FillByProjVcNoToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectDescriptionToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectDescriptionToolStripLabel;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectDescriptionToolStripTextBox;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectDescriptionToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectReferenceToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectReferenceToolStripLabel;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectReferenceToolStripTextBox;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectReferenceToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectCustomerToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectCustomerToolStripLabel;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectCustomerToolStripTextBox;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectCustomerToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectCustomerMobileToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectCustomerMobileToolStripLabel;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectCustomerMobileToolStripTextBox;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectCustomerMobileToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjVcNoEquelToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjVcNoToolStripLabel1;

        private global::System.Windows.Forms.ToolStripTextBox _ProjVcNoToolStripTextBox1;

        private global::System.Windows.Forms.ToolStripButton _FillByProjVcNoEquelToolStripButton;

        private global::System.Windows.Forms.LinkLabel _FinPerLink;

        private global::System.Windows.Forms.Label _ProjectStatusLabel1;

        private global::System.Windows.Forms.LinkLabel _statusupdlink;

        private global::System.Windows.Forms.LinkLabel _estamtlink;

        private global::System.Windows.Forms.Button _refreshBtn;

        private global::System.Windows.Forms.Timer _Timer2;

        private global::System.Windows.Forms.Label _ProjectAssignedPersonsLabel1;

        private global::System.Windows.Forms.Button _qotview;

        private global::System.Windows.Forms.Button _qotadd;

        private global::System.Windows.Forms.Button _qotcount;

        private global::System.Windows.Forms.ToolStrip _FillByProjectSupervaisorToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectSupervaisorToolStripLabel;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectSupervaisorToolStripTextBox;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectSupervaisorToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectAssignedPersonsToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectAssignedPersonsToolStripLabel;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectAssignedPersonsToolStripTextBox;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectAssignedPersonsToolStripButton;

        private global::System.Windows.Forms.Button _NotesBtn;

        private global::System.Windows.Forms.TextBox _newpermission;

        private global::System.Windows.Forms.LinkLabel _updfinisheddt;

        private global::System.Windows.Forms.Button _SMSBtn;

        private global::System.Windows.Forms.Button _Button3;

        private global::System.Windows.Forms.Button _delivercount;

        private global::System.Windows.Forms.Button _deliverdbtn;

        private global::System.Windows.Forms.Button _SaveBtn;

        private global::System.Windows.Forms.Label _ProjectCost;

        private global::System.Windows.Forms.Label _InvoicedAmtLbl;

        private global::System.Windows.Forms.Label _ProjectProfitLBL;

        private global::System.Windows.Forms.Label _CashInvAmt;

        private global::System.Windows.Forms.Label _BankInvAmt;

        private global::System.Windows.Forms.Label _ReceiptAmt;

        private global::System.Windows.Forms.Label _CollectedTotal;

        private global::System.Windows.Forms.Label _BalanceAmt;

        private global::System.Windows.Forms.Label _ProjectCustom1Label1;

        private global::System.Windows.Forms.Label _ProjectCustom2Label1;

        private global::System.Windows.Forms.Label _ProjectCustom3Label1;

        private global::System.Windows.Forms.Label _ProjectCustom4Label1;

        private global::System.Windows.Forms.Label _ProjectCustom5Label1;

        private global::System.Windows.Forms.LinkLabel _LinkLabel1;

        private global::System.Windows.Forms.BindingSource _ProjectLabelsTBLBindingSource;

        private global::DordaFen.DordaFenDBDataSetTableAdapters.ProjectLabelsTBLTableAdapter _ProjectLabelsTBLTableAdapter;

        private global::System.Windows.Forms.TextBox _PrCsIDTextBox;

        private global::System.Windows.Forms.TextBox _PrSerialNumberTextBox;

        private global::System.Windows.Forms.TextBox _PrDescriptionTextBox;

        private global::System.Windows.Forms.TextBox _PrCustomerNameTextBox;

        private global::System.Windows.Forms.TextBox _PrCustomerContactTextBox;

        private global::System.Windows.Forms.TextBox _PrCustomerAddressTextBox;

        private global::System.Windows.Forms.TextBox _PrJobLocationTextBox;

        private global::System.Windows.Forms.TextBox _PrStartDateTextBox;

        private global::System.Windows.Forms.TextBox _PrEndDateTextBox;

        private global::System.Windows.Forms.TextBox _PrReferanceTextBox;

        private global::System.Windows.Forms.TextBox _PrSupervisorTextBox;

        private global::System.Windows.Forms.TextBox _PrAssignedPersonTextBox;

        private global::System.Windows.Forms.TextBox _PrEstAmtTextBox;

        private global::System.Windows.Forms.TextBox _PrNotesTextBox;

        private global::System.Windows.Forms.TextBox _PrCustom1TextBox;

        private global::System.Windows.Forms.TextBox _PrCustom2TextBox;

        private global::System.Windows.Forms.TextBox _PrCustom3TextBox;

        private global::System.Windows.Forms.TextBox _PrCustom4TextBox;

        private global::System.Windows.Forms.TextBox _PrCustom5TextBox;

        private global::System.Windows.Forms.GroupBox _GroupBox1;

        private global::System.Windows.Forms.Label _Label8;

        private global::System.Windows.Forms.Label _CustomerAddTxt;

        private global::System.Windows.Forms.Label _joblocationlbl;

        private global::System.Windows.Forms.Label _StartDtLBL;

        private global::System.Windows.Forms.Label _EstEndDt;

        private global::System.Windows.Forms.Label _EstimateAmountLBL;

        private global::System.Windows.Forms.Label _Supervisorlbl;

        private global::System.Windows.Forms.Label _AssignedPersonslbl;

        private global::System.Windows.Forms.Label _Referencelbl;

        private global::System.Windows.Forms.Label _Custom01lbl;

        private global::System.Windows.Forms.Label _Custom02lbl;

        private global::System.Windows.Forms.Label _Custom03lbl;

        private global::System.Windows.Forms.TextBox _ProjectRefNoTextBox;

        private global::System.Windows.Forms.ToolStrip _FillByProjectRefNoToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectRefNoToolStripLabel;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectRefNoToolStripTextBox;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectRefNoToolStripButton;

        private global::System.Windows.Forms.Label _SelectionLbl;

        private global::System.Windows.Forms.ToolStrip _FillByProjVcNoProjBranchEquelToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjVcNoToolStripLabel2;

        private global::System.Windows.Forms.ToolStripTextBox _ProjVcNoToolStripTextBox2;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel2;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox2;

        private global::System.Windows.Forms.ToolStripButton _FillByProjVcNoProjBranchEquelToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjVcNoProjBranchProjectStatusToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjVcNoToolStripLabel3;

        private global::System.Windows.Forms.ToolStripTextBox _ProjVcNoToolStripTextBox3;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel3;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox3;

        private global::System.Windows.Forms.ToolStripLabel _ProjectStatusToolStripLabel2;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectStatusToolStripTextBox2;

        private global::System.Windows.Forms.ToolStripButton _FillByProjVcNoProjBranchProjectStatusToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectDescriptionProjBranchToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectDescriptionToolStripLabel1;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectDescriptionToolStripTextBox1;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel4;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox4;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectDescriptionProjBranchToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectDescriptionProjBranchProjectStatusToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectDescriptionToolStripLabel2;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectDescriptionToolStripTextBox2;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel5;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox5;

        private global::System.Windows.Forms.ToolStripLabel _ProjectStatusToolStripLabel3;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectStatusToolStripTextBox3;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectDescriptionProjBranchProjectStatusToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectReferenceProjBranchToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectReferenceToolStripLabel1;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectReferenceToolStripTextBox1;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel6;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox6;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectReferenceProjBranchToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectReferenceProjBranchProjectStatusToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectReferenceToolStripLabel2;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectReferenceToolStripTextBox2;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel7;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox7;

        private global::System.Windows.Forms.ToolStripLabel _ProjectStatusToolStripLabel4;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectStatusToolStripTextBox4;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectReferenceProjBranchProjectStatusToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectCustomerProjBranchToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectCustomerToolStripLabel1;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectCustomerToolStripTextBox1;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel8;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox8;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectCustomerProjBranchToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectCustomerProjBranchProjectStatusToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectCustomerToolStripLabel2;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectCustomerToolStripTextBox2;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel9;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox9;

        private global::System.Windows.Forms.ToolStripLabel _ProjectStatusToolStripLabel5;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectStatusToolStripTextBox5;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectCustomerProjBranchProjectStatusToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectCustomerMobileProjBranchToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectCustomerMobileToolStripLabel1;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectCustomerMobileToolStripTextBox1;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel10;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox10;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectCustomerMobileProjBranchToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectCustomerMobileProjBranchProjectStatusToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectCustomerMobileToolStripLabel2;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectCustomerMobileToolStripTextBox2;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel11;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox11;

        private global::System.Windows.Forms.ToolStripLabel _ProjectStatusToolStripLabel6;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectStatusToolStripTextBox6;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectSupervaisorProjBranchToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectSupervaisorToolStripLabel1;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectSupervaisorToolStripTextBox1;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel12;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox12;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectSupervaisorProjBranchToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectSupervaisorProjBranchProjectStatusToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectSupervaisorToolStripLabel2;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectSupervaisorToolStripTextBox2;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel13;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox13;

        private global::System.Windows.Forms.ToolStripLabel _ProjectStatusToolStripLabel7;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectStatusToolStripTextBox7;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectSupervaisorProjBranchProjectStatusToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectAssignedPersonsProjBranchToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectAssignedPersonsToolStripLabel1;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectAssignedPersonsToolStripTextBox1;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel14;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox14;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectAssignedPersonsProjBranchToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectAssignedPersonsProjBranchProjectStatusToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectAssignedPersonsToolStripLabel2;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectAssignedPersonsToolStripTextBox2;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel15;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox15;

        private global::System.Windows.Forms.ToolStripLabel _ProjectStatusToolStripLabel8;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectStatusToolStripTextBox8;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectRefNoProjBranchToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectRefNoToolStripLabel1;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectRefNoToolStripTextBox1;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel16;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox16;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectRefNoProjBranchToolStripButton;

        private global::System.Windows.Forms.ToolStrip _FillByProjectRefNoProjBranchProjectStatusToolStrip;

        private global::System.Windows.Forms.ToolStripLabel _ProjectRefNoToolStripLabel2;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectRefNoToolStripTextBox2;

        private global::System.Windows.Forms.ToolStripLabel _ProjBranchToolStripLabel17;

        private global::System.Windows.Forms.ToolStripTextBox _ProjBranchToolStripTextBox17;

        private global::System.Windows.Forms.ToolStripLabel _ProjectStatusToolStripLabel9;

        private global::System.Windows.Forms.ToolStripTextBox _ProjectStatusToolStripTextBox9;

        private global::System.Windows.Forms.ToolStripButton _FillByProjectRefNoProjBranchProjectStatusToolStripButton;

        private global::System.Windows.Forms.Button _viewpurchasebtn;

        private global::System.Windows.Forms.Button _addpurchasebtn;

        private global::System.Windows.Forms.Button _purchasevalue;

        private global::System.Windows.Forms.Label _ExclVATLBL;

        private global::System.Windows.Forms.Label _DiscTot;

        private global::System.Windows.Forms.Panel _Panel1;

        private global::System.Windows.Forms.Label _Label14;

        private global::System.Windows.Forms.Panel _Panel2;

        private global::System.Windows.Forms.Label _Label16;

        private global::System.Windows.Forms.Label _InventoryLBL;

        private global::System.Windows.Forms.Label _PDiscount;

        private global::System.Windows.Forms.Label _PexclVAT;

        private global::System.Windows.Forms.Label _PurchaseExcVAT;

        private global::System.Windows.Forms.Label _PaymentLBL;

        private global::System.Windows.Forms.Label _BillAmtExclVAT;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn26;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _ProjectRefNo;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _ProjectDescription;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _ProjectCustomer;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _ProjectCustomerMobile;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _ProjectReference;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _ProjectSupervaisor;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _ProjectAssignedPersons;

        private global::System.Windows.Forms.DataGridViewTextBoxColumn _ProjectStatus;


        private global::System.Data.SqlClient.SqlConnection cndcon;

        private global::System.Data.SqlClient.SqlCommand cndcmd;

        private global::System.Data.SqlClient.SqlConnection con21;

        private global::System.Data.SqlClient.SqlCommand cmd21;


        private global::System.Data.SqlClient.SqlConnection con;

        private global::System.Data.SqlClient.SqlCommand cmd;
    }
}
