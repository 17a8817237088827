namespace DordaFen
{
public partial class ExpiryReportFrm : System.Windows.Forms.Form
{
	[System.Diagnostics.DebuggerStepThrough]
	private void InitializeComponent()
	{
		this.components = new System.ComponentModel.Container();
		System.Windows.Forms.Label BatchIDLabel;
		System.Windows.Forms.Label BatchCodeLabel;
		System.Windows.Forms.Label BatchExpiryLabel;
		System.Windows.Forms.Label BatchItemNameLabel;
		System.Windows.Forms.Label BatchItemNameOlangLabel;
		System.Windows.Forms.Label BatchItemCodeLabel;
		System.Windows.Forms.Label BatchItemBarcodeLabel;
		System.Windows.Forms.Label BatchPackingDateLabel;
		System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
		System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
		System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
		System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle4 = new System.Windows.Forms.DataGridViewCellStyle();
		System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(ExpiryReportFrm));
		this.DordaFenDBDataSet = new DordaFenDBDataSet();
		this.BatchHeadBindingSource = new System.Windows.Forms.BindingSource(this.components);
		this.BatchHeadTableAdapter = new DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter();
		this.TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
		this.BranchHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
		this.BatchHeadBindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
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
		this.BatchHeadBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
		this.BranchHeadTblBindingSource = new System.Windows.Forms.BindingSource(this.components);
		this.GroupBox2 = new System.Windows.Forms.GroupBox();
		this.AvailableQtyEntered = new System.Windows.Forms.TextBox();
		this.EnterdQty = new System.Windows.Forms.TextBox();
		this.Panel2 = new System.Windows.Forms.Panel();
		this.Button5 = new System.Windows.Forms.Button();
		this.TittleHead = new System.Windows.Forms.Label();
		this.Button4 = new System.Windows.Forms.Button();
		this.GroupBox1 = new System.Windows.Forms.GroupBox();
		this.BatchPackingDateDateTimePicker = new System.Windows.Forms.DateTimePicker();
		this.BatchIDTextBox = new System.Windows.Forms.TextBox();
		this.BatchItemBarcodeTextBox = new System.Windows.Forms.TextBox();
		this.BatchItemCodeTextBox = new System.Windows.Forms.TextBox();
		this.BatchItemNameOlangTextBox = new System.Windows.Forms.TextBox();
		this.BatchItemNameTextBox = new System.Windows.Forms.TextBox();
		this.BatchExpiryDateTimePicker = new System.Windows.Forms.DateTimePicker();
		this.BatchCodeTextBox = new System.Windows.Forms.TextBox();
		this.AvailableQtyTxt = new System.Windows.Forms.Label();
		this.ItemSearchModeComboBox = new System.Windows.Forms.ComboBox();
		this.SearchText2 = new System.Windows.Forms.TextBox();
		this.BatchHeadDataGridView = new System.Windows.Forms.DataGridView();
		this.DataGridViewTextBoxColumn6 = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.BatchPackingDate = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.BatchMRP = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.BatchAvailableQty = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.BindingNavigator1 = new System.Windows.Forms.BindingNavigator(this.components);
		this.ToolStripButton1 = new System.Windows.Forms.ToolStripButton();
		this.ToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
		this.ToolStripButton2 = new System.Windows.Forms.ToolStripButton();
		this.ToolStripButton3 = new System.Windows.Forms.ToolStripButton();
		this.ToolStripButton4 = new System.Windows.Forms.ToolStripButton();
		this.ToolStripSeparator1 = new System.Windows.Forms.ToolStripSeparator();
		this.ToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
		this.ToolStripSeparator2 = new System.Windows.Forms.ToolStripSeparator();
		this.ToolStripButton5 = new System.Windows.Forms.ToolStripButton();
		this.ToolStripButton6 = new System.Windows.Forms.ToolStripButton();
		this.ToolStripSeparator3 = new System.Windows.Forms.ToolStripSeparator();
		this.ToolStripButton7 = new System.Windows.Forms.ToolStripButton();
		this.Panel3 = new System.Windows.Forms.Panel();
		this.GroupBox5 = new System.Windows.Forms.GroupBox();
		this.StkOutTxt = new System.Windows.Forms.TextBox();
		this.StkInTxt = new System.Windows.Forms.TextBox();
		this.TransactionsTBLDataGridView = new System.Windows.Forms.DataGridView();
		this.DataGridViewTextBoxColumn1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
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
		this.DataGridViewButtonColumn1 = new System.Windows.Forms.DataGridViewButtonColumn();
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
		this.MBatchStatus = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MUnitConvStatus = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MDestinationBranch = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MTransactionBranch = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MProcessStatus = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MBatchPackingDt = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MItemDescription = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MImportingReference = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MPartyItemReference = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MWarranty = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MCountryOfOrigin = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MCustomize1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MCustomize2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MCustomize3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MImportVoucher = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MImportVoucherNo = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MImportVoucherReference = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MImportVoucherDate = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.MStkLocation = new System.Windows.Forms.DataGridViewTextBoxColumn();
		this.TransactionsTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
		this.RadioButton2 = new System.Windows.Forms.RadioButton();
		this.RadioButton1 = new System.Windows.Forms.RadioButton();
		this.Button6 = new System.Windows.Forms.Button();
		this.Button3 = new System.Windows.Forms.Button();
		this.Button1 = new System.Windows.Forms.Button();
		this.DateTimePicker1 = new System.Windows.Forms.DateTimePicker();
		this.StockClassCmb = new System.Windows.Forms.ComboBox();
		this.Button12 = new System.Windows.Forms.Button();
		this.NewDate = new System.Windows.Forms.DateTimePicker();
		this.BranchCmb = new System.Windows.Forms.ComboBox();
		this.Button2 = new System.Windows.Forms.Button();
		this.Button11 = new System.Windows.Forms.Button();
		this.ViewReport = new System.Windows.Forms.Button();
		this.RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
		this.ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
		this.Timer1 = new System.Windows.Forms.Timer(this.components);
		this.Button29 = new System.Windows.Forms.Button();
		this.PictureBox1 = new System.Windows.Forms.PictureBox();
		this.Timer2 = new System.Windows.Forms.Timer(this.components);
		this.TransactionsTBLTableAdapter = new DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter();
		BatchIDLabel = new System.Windows.Forms.Label();
		BatchCodeLabel = new System.Windows.Forms.Label();
		BatchExpiryLabel = new System.Windows.Forms.Label();
		BatchItemNameLabel = new System.Windows.Forms.Label();
		BatchItemNameOlangLabel = new System.Windows.Forms.Label();
		BatchItemCodeLabel = new System.Windows.Forms.Label();
		BatchItemBarcodeLabel = new System.Windows.Forms.Label();
		BatchPackingDateLabel = new System.Windows.Forms.Label();
		((System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).BeginInit();
		((System.ComponentModel.ISupportInitialize)this.BatchHeadBindingSource).BeginInit();
		((System.ComponentModel.ISupportInitialize)this.BatchHeadBindingNavigator).BeginInit();
		this.BatchHeadBindingNavigator.SuspendLayout();
		((System.ComponentModel.ISupportInitialize)this.BranchHeadTblBindingSource).BeginInit();
		this.GroupBox2.SuspendLayout();
		this.Panel2.SuspendLayout();
		this.GroupBox1.SuspendLayout();
		((System.ComponentModel.ISupportInitialize)this.BatchHeadDataGridView).BeginInit();
		((System.ComponentModel.ISupportInitialize)this.BindingNavigator1).BeginInit();
		this.BindingNavigator1.SuspendLayout();
		this.Panel3.SuspendLayout();
		this.GroupBox5.SuspendLayout();
		((System.ComponentModel.ISupportInitialize)this.TransactionsTBLDataGridView).BeginInit();
		((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingSource).BeginInit();
		((System.ComponentModel.ISupportInitialize)this.PictureBox1).BeginInit();
		this.SuspendLayout();
		//
		//BatchIDLabel
		//
		BatchIDLabel.AutoSize = true;
		BatchIDLabel.Location = new System.Drawing.Point(24, 30);
		BatchIDLabel.Name = "BatchIDLabel";
		BatchIDLabel.Size = new System.Drawing.Size(52, 13);
		BatchIDLabel.TabIndex = 0;
		BatchIDLabel.Text = "Batch ID:";
		//
		//BatchCodeLabel
		//
		BatchCodeLabel.AutoSize = true;
		BatchCodeLabel.Location = new System.Drawing.Point(24, 56);
		BatchCodeLabel.Name = "BatchCodeLabel";
		BatchCodeLabel.Size = new System.Drawing.Size(66, 13);
		BatchCodeLabel.TabIndex = 2;
		BatchCodeLabel.Text = "Batch Code:";
		//
		//BatchExpiryLabel
		//
		BatchExpiryLabel.AutoSize = true;
		BatchExpiryLabel.Location = new System.Drawing.Point(24, 83);
		BatchExpiryLabel.Name = "BatchExpiryLabel";
		BatchExpiryLabel.Size = new System.Drawing.Size(69, 13);
		BatchExpiryLabel.TabIndex = 4;
		BatchExpiryLabel.Text = "Batch Expiry:";
		//
		//BatchItemNameLabel
		//
		BatchItemNameLabel.AutoSize = true;
		BatchItemNameLabel.Location = new System.Drawing.Point(24, 108);
		BatchItemNameLabel.Name = "BatchItemNameLabel";
		BatchItemNameLabel.Size = new System.Drawing.Size(92, 13);
		BatchItemNameLabel.TabIndex = 6;
		BatchItemNameLabel.Text = "Batch Item Name:";
		//
		//BatchItemNameOlangLabel
		//
		BatchItemNameOlangLabel.AutoSize = true;
		BatchItemNameOlangLabel.Location = new System.Drawing.Point(24, 134);
		BatchItemNameOlangLabel.Name = "BatchItemNameOlangLabel";
		BatchItemNameOlangLabel.Size = new System.Drawing.Size(123, 13);
		BatchItemNameOlangLabel.TabIndex = 8;
		BatchItemNameOlangLabel.Text = "Batch Item Name Olang:";
		//
		//BatchItemCodeLabel
		//
		BatchItemCodeLabel.AutoSize = true;
		BatchItemCodeLabel.Location = new System.Drawing.Point(24, 160);
		BatchItemCodeLabel.Name = "BatchItemCodeLabel";
		BatchItemCodeLabel.Size = new System.Drawing.Size(89, 13);
		BatchItemCodeLabel.TabIndex = 10;
		BatchItemCodeLabel.Text = "Batch Item Code:";
		//
		//BatchItemBarcodeLabel
		//
		BatchItemBarcodeLabel.AutoSize = true;
		BatchItemBarcodeLabel.Location = new System.Drawing.Point(24, 186);
		BatchItemBarcodeLabel.Name = "BatchItemBarcodeLabel";
		BatchItemBarcodeLabel.Size = new System.Drawing.Size(104, 13);
		BatchItemBarcodeLabel.TabIndex = 12;
		BatchItemBarcodeLabel.Text = "Batch Item Barcode:";
		//
		//BatchPackingDateLabel
		//
		BatchPackingDateLabel.AutoSize = true;
		BatchPackingDateLabel.Location = new System.Drawing.Point(41, 214);
		BatchPackingDateLabel.Name = "BatchPackingDateLabel";
		BatchPackingDateLabel.Size = new System.Drawing.Size(106, 13);
		BatchPackingDateLabel.TabIndex = 14;
		BatchPackingDateLabel.Text = "Batch Packing Date:";
		//
		//DordaFenDBDataSet
		//
		this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
		this.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
		//
		//BatchHeadBindingSource
		//
		this.BatchHeadBindingSource.DataMember = "BatchHead";
		this.BatchHeadBindingSource.DataSource = this.DordaFenDBDataSet;
		//
		//BatchHeadTableAdapter
		//
		this.BatchHeadTableAdapter.ClearBeforeFill = true;
		//
		//TableAdapterManager
		//
		this.TableAdapterManager.AccountGroupHeadTableAdapter = null;
		this.TableAdapterManager.AccountUndersTblTableAdapter = null;
		this.TableAdapterManager.AccTBtblTableAdapter = null;
		this.TableAdapterManager.BackupDataSetBeforeUpdate = false;
		this.TableAdapterManager.BatchHeadTableAdapter = this.BatchHeadTableAdapter;
		this.TableAdapterManager.BranchHeadTblTableAdapter = this.BranchHeadTblTableAdapter;
		this.TableAdapterManager.BVSettleTableAdapter = null;
		this.TableAdapterManager.CategoryHeadTableAdapter = null;
		this.TableAdapterManager.CompanyTBLTableAdapter = null;
		this.TableAdapterManager.CusTAndCTableAdapter = null;
		this.TableAdapterManager.DBverTBLTableAdapter = null;
		this.TableAdapterManager.ERGTableAdapter = null;
		this.TableAdapterManager.ItemGroupTblTableAdapter = null;
		this.TableAdapterManager.ItemHeadTblTableAdapter = null;
		this.TableAdapterManager.LedgerHeadTblTableAdapter = null;
		this.TableAdapterManager.LedgerMainTBLTableAdapter = null;
		this.TableAdapterManager.LedgerVoucherTBLTableAdapter = null;
		this.TableAdapterManager.ManufacturerTblTableAdapter = null;
		this.TableAdapterManager.NotesTBLTableAdapter = null;
		this.TableAdapterManager.ProjectHeadTableAdapter = null;
		this.TableAdapterManager.RackHeadTblTableAdapter = null;
		this.TableAdapterManager.ReminderTableAdapter = null;
		this.TableAdapterManager.ReportTittleTableAdapter = null;
		this.TableAdapterManager.StockLocationHeadTableAdapter = null;
		this.TableAdapterManager.TaxHeadTblTableAdapter = null;
		this.TableAdapterManager.TransactionSingleTBLTableAdapter = null;
		this.TableAdapterManager.TransactionsTBLTableAdapter = null;
		this.TableAdapterManager.TransactioRpdWidthTableAdapter = null;
		this.TableAdapterManager.UnitConvertionHeadTableAdapter = null;
		this.TableAdapterManager.UnitTblTableAdapter = null;
		this.TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
		this.TableAdapterManager.UserAcc2TableAdapter = null;
		this.TableAdapterManager.UsrPrmissTableAdapter = null;
		this.TableAdapterManager.VoucherSettingTBLTableAdapter = null;
		//
		//BranchHeadTblTableAdapter
		//
		this.BranchHeadTblTableAdapter.ClearBeforeFill = true;
		//
		//BatchHeadBindingNavigator
		//
		this.BatchHeadBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
		this.BatchHeadBindingNavigator.BindingSource = this.BatchHeadBindingSource;
		this.BatchHeadBindingNavigator.CountItem = this.BindingNavigatorCountItem;
		this.BatchHeadBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
		this.BatchHeadBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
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
			this.BatchHeadBindingNavigatorSaveItem
		});
		this.BatchHeadBindingNavigator.Location = new System.Drawing.Point(0, 0);
		this.BatchHeadBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
		this.BatchHeadBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
		this.BatchHeadBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
		this.BatchHeadBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
		this.BatchHeadBindingNavigator.Name = "BatchHeadBindingNavigator";
		this.BatchHeadBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
		this.BatchHeadBindingNavigator.Size = new System.Drawing.Size(1033, 25);
		this.BatchHeadBindingNavigator.TabIndex = 0;
		this.BatchHeadBindingNavigator.Text = "BindingNavigator1";
		this.BatchHeadBindingNavigator.Visible = false;
		//
		//BindingNavigatorAddNewItem
		//
		this.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
        this.BindingNavigatorAddNewItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorAddNewItem.Image")));
		this.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
		this.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
		this.BindingNavigatorAddNewItem.Size = new System.Drawing.Size(23, 22);
		this.BindingNavigatorAddNewItem.Text = "Add new";
		//
		//BindingNavigatorCountItem
		//
		this.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
		this.BindingNavigatorCountItem.Size = new System.Drawing.Size(35, 22);
		this.BindingNavigatorCountItem.Text = "of {0}";
		this.BindingNavigatorCountItem.ToolTipText = "Total number of items";
		//
		//BindingNavigatorDeleteItem
		//
		this.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
        this.BindingNavigatorDeleteItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorDeleteItem.Image")));
		this.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
		this.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
		this.BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 22);
		this.BindingNavigatorDeleteItem.Text = "Delete";
		//
		//BindingNavigatorMoveFirstItem
		//
		this.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
        this.BindingNavigatorMoveFirstItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveFirstItem.Image")));
		this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
		this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
		this.BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
		this.BindingNavigatorMoveFirstItem.Text = "Move first";
		//
		//BindingNavigatorMovePreviousItem
		//
		this.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
        this.BindingNavigatorMovePreviousItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMovePreviousItem.Image")));
		this.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
		this.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
		this.BindingNavigatorMovePreviousItem.Size = new System.Drawing.Size(23, 22);
		this.BindingNavigatorMovePreviousItem.Text = "Move previous";
		//
		//BindingNavigatorSeparator
		//
		this.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
		this.BindingNavigatorSeparator.Size = new System.Drawing.Size(6, 25);
		//
		//BindingNavigatorPositionItem
		//
		this.BindingNavigatorPositionItem.AccessibleName = "Position";
		this.BindingNavigatorPositionItem.AutoSize = false;
		this.BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9.0f);
		this.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
		this.BindingNavigatorPositionItem.Size = new System.Drawing.Size(50, 23);
		this.BindingNavigatorPositionItem.Text = "0";
		this.BindingNavigatorPositionItem.ToolTipText = "Current position";
		//
		//BindingNavigatorSeparator1
		//
		this.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
		this.BindingNavigatorSeparator1.Size = new System.Drawing.Size(6, 25);
		//
		//BindingNavigatorMoveNextItem
		//
		this.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
        this.BindingNavigatorMoveNextItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveNextItem.Image")));
		this.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
		this.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
		this.BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 22);
		this.BindingNavigatorMoveNextItem.Text = "Move next";
		//
		//BindingNavigatorMoveLastItem
		//
		this.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
        this.BindingNavigatorMoveLastItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveLastItem.Image")));
		this.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
		this.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
		this.BindingNavigatorMoveLastItem.Size = new System.Drawing.Size(23, 22);
		this.BindingNavigatorMoveLastItem.Text = "Move last";
		//
		//BindingNavigatorSeparator2
		//
		this.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
		this.BindingNavigatorSeparator2.Size = new System.Drawing.Size(6, 25);
		//
		//BatchHeadBindingNavigatorSaveItem
		//
		this.BatchHeadBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
        this.BatchHeadBindingNavigatorSaveItem.Image = ((System.Drawing.Image)(resources.GetObject("BatchHeadBindingNavigatorSaveItem.Image")));
		this.BatchHeadBindingNavigatorSaveItem.Name = "BatchHeadBindingNavigatorSaveItem";
		this.BatchHeadBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
		this.BatchHeadBindingNavigatorSaveItem.Text = "Save Data";
		//
		//BranchHeadTblBindingSource
		//
		this.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
		this.BranchHeadTblBindingSource.DataSource = this.DordaFenDBDataSet;
		//
		//GroupBox2
		//
		this.GroupBox2.Controls.Add(this.AvailableQtyEntered);
		this.GroupBox2.Controls.Add(this.EnterdQty);
		this.GroupBox2.Location = new System.Drawing.Point(1242, 195);
		this.GroupBox2.Name = "GroupBox2";
		this.GroupBox2.Size = new System.Drawing.Size(121, 20);
		this.GroupBox2.TabIndex = 374;
		this.GroupBox2.TabStop = false;
		this.GroupBox2.Text = "GroupBox2";
		//
		//AvailableQtyEntered
		//
		this.AvailableQtyEntered.Enabled = false;
		this.AvailableQtyEntered.Location = new System.Drawing.Point(21, 40);
		this.AvailableQtyEntered.Name = "AvailableQtyEntered";
		this.AvailableQtyEntered.Size = new System.Drawing.Size(107, 20);
		this.AvailableQtyEntered.TabIndex = 367;
		//
		//EnterdQty
		//
		this.EnterdQty.Enabled = false;
		this.EnterdQty.Location = new System.Drawing.Point(21, 14);
		this.EnterdQty.Name = "EnterdQty";
		this.EnterdQty.Size = new System.Drawing.Size(107, 20);
		this.EnterdQty.TabIndex = 366;
		//
		//Panel2
		//
		this.Panel2.BackColor = System.Drawing.Color.Teal;
		this.Panel2.Controls.Add(this.Button5);
		this.Panel2.Controls.Add(this.TittleHead);
		this.Panel2.Controls.Add(this.Button4);
		this.Panel2.Location = new System.Drawing.Point(-9, -1);
		this.Panel2.Name = "Panel2";
		this.Panel2.Size = new System.Drawing.Size(1242, 45);
		this.Panel2.TabIndex = 369;
		//
		//Button5
		//
		this.Button5.BackColor = System.Drawing.Color.Teal;
		this.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
		this.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White;
		this.Button5.FlatAppearance.BorderSize = 0;
		this.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
		this.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
		this.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
		this.Button5.Font = new System.Drawing.Font("Arial", 14.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
		this.Button5.ForeColor = System.Drawing.Color.White;
        this.Button5.Image = ((System.Drawing.Image)(resources.GetObject("Button5.Image")));
		this.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
		this.Button5.Location = new System.Drawing.Point(11, 4);
		this.Button5.Name = "Button5";
		this.Button5.Size = new System.Drawing.Size(42, 36);
		this.Button5.TabIndex = 190;
		this.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
		this.Button5.UseVisualStyleBackColor = false;
		//
		//TittleHead
		//
		this.TittleHead.AutoSize = true;
		this.TittleHead.BackColor = System.Drawing.Color.Transparent;
		this.TittleHead.Font = new System.Drawing.Font("Arial", 15.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
		this.TittleHead.ForeColor = System.Drawing.Color.White;
		this.TittleHead.Location = new System.Drawing.Point(60, 12);
		this.TittleHead.Name = "TittleHead";
		this.TittleHead.Size = new System.Drawing.Size(137, 24);
		this.TittleHead.TabIndex = 45;
		this.TittleHead.Text = "Expiry Report";
		this.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
		//
		//Button4
		//
		this.Button4.BackColor = System.Drawing.Color.Teal;
		this.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
		this.Button4.Dock = System.Windows.Forms.DockStyle.Right;
		this.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Teal;
		this.Button4.FlatAppearance.BorderSize = 0;
		this.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
		this.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
		this.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
		this.Button4.Font = new System.Drawing.Font("Arial", 14.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
		this.Button4.ForeColor = System.Drawing.Color.White;
		this.Button4.Location = new System.Drawing.Point(1148, 0);
		this.Button4.Name = "Button4";
		this.Button4.Size = new System.Drawing.Size(94, 45);
		this.Button4.TabIndex = 41;
		this.Button4.Text = "X";
		this.Button4.UseVisualStyleBackColor = false;
		//
		//GroupBox1
		//
		this.GroupBox1.Controls.Add(BatchPackingDateLabel);
		this.GroupBox1.Controls.Add(this.BatchPackingDateDateTimePicker);
		this.GroupBox1.Controls.Add(this.BatchIDTextBox);
		this.GroupBox1.Controls.Add(this.BatchItemBarcodeTextBox);
		this.GroupBox1.Controls.Add(BatchItemBarcodeLabel);
		this.GroupBox1.Controls.Add(this.BatchItemCodeTextBox);
		this.GroupBox1.Controls.Add(BatchItemCodeLabel);
		this.GroupBox1.Controls.Add(this.BatchItemNameOlangTextBox);
		this.GroupBox1.Controls.Add(BatchItemNameOlangLabel);
		this.GroupBox1.Controls.Add(this.BatchItemNameTextBox);
		this.GroupBox1.Controls.Add(BatchItemNameLabel);
		this.GroupBox1.Controls.Add(this.BatchExpiryDateTimePicker);
		this.GroupBox1.Controls.Add(BatchExpiryLabel);
		this.GroupBox1.Controls.Add(this.BatchCodeTextBox);
		this.GroupBox1.Controls.Add(BatchCodeLabel);
		this.GroupBox1.Controls.Add(BatchIDLabel);
		this.GroupBox1.Location = new System.Drawing.Point(1247, 221);
		this.GroupBox1.Name = "GroupBox1";
		this.GroupBox1.Size = new System.Drawing.Size(139, 16);
		this.GroupBox1.TabIndex = 373;
		this.GroupBox1.TabStop = false;
		this.GroupBox1.Text = "GroupBox1";
		//
		//BatchPackingDateDateTimePicker
		//
		this.BatchPackingDateDateTimePicker.DataBindings.Add(new System.Windows.Forms.Binding("Value", this.BatchHeadBindingSource, "BatchPackingDate", true));
		this.BatchPackingDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short;
		this.BatchPackingDateDateTimePicker.Location = new System.Drawing.Point(153, 210);
		this.BatchPackingDateDateTimePicker.Name = "BatchPackingDateDateTimePicker";
		this.BatchPackingDateDateTimePicker.Size = new System.Drawing.Size(200, 20);
		this.BatchPackingDateDateTimePicker.TabIndex = 15;
		//
		//BatchIDTextBox
		//
		this.BatchIDTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.BatchHeadBindingSource, "BatchID", true));
		this.BatchIDTextBox.Location = new System.Drawing.Point(153, 27);
		this.BatchIDTextBox.Name = "BatchIDTextBox";
		this.BatchIDTextBox.Size = new System.Drawing.Size(200, 20);
		this.BatchIDTextBox.TabIndex = 1;
		//
		//BatchItemBarcodeTextBox
		//
		this.BatchItemBarcodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.BatchHeadBindingSource, "BatchItemBarcode", true));
		this.BatchItemBarcodeTextBox.Location = new System.Drawing.Point(153, 183);
		this.BatchItemBarcodeTextBox.Name = "BatchItemBarcodeTextBox";
		this.BatchItemBarcodeTextBox.Size = new System.Drawing.Size(200, 20);
		this.BatchItemBarcodeTextBox.TabIndex = 13;
		//
		//BatchItemCodeTextBox
		//
		this.BatchItemCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.BatchHeadBindingSource, "BatchItemCode", true));
		this.BatchItemCodeTextBox.Location = new System.Drawing.Point(153, 157);
		this.BatchItemCodeTextBox.Name = "BatchItemCodeTextBox";
		this.BatchItemCodeTextBox.Size = new System.Drawing.Size(200, 20);
		this.BatchItemCodeTextBox.TabIndex = 11;
		//
		//BatchItemNameOlangTextBox
		//
		this.BatchItemNameOlangTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.BatchHeadBindingSource, "BatchItemNameOlang", true));
		this.BatchItemNameOlangTextBox.Location = new System.Drawing.Point(153, 131);
		this.BatchItemNameOlangTextBox.Name = "BatchItemNameOlangTextBox";
		this.BatchItemNameOlangTextBox.Size = new System.Drawing.Size(200, 20);
		this.BatchItemNameOlangTextBox.TabIndex = 9;
		//
		//BatchItemNameTextBox
		//
		this.BatchItemNameTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.BatchHeadBindingSource, "BatchItemName", true));
		this.BatchItemNameTextBox.Location = new System.Drawing.Point(153, 105);
		this.BatchItemNameTextBox.Name = "BatchItemNameTextBox";
		this.BatchItemNameTextBox.Size = new System.Drawing.Size(200, 20);
		this.BatchItemNameTextBox.TabIndex = 7;
		//
		//BatchExpiryDateTimePicker
		//
		this.BatchExpiryDateTimePicker.DataBindings.Add(new System.Windows.Forms.Binding("Value", this.BatchHeadBindingSource, "BatchExpiry", true));
		this.BatchExpiryDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short;
		this.BatchExpiryDateTimePicker.Location = new System.Drawing.Point(153, 79);
		this.BatchExpiryDateTimePicker.Name = "BatchExpiryDateTimePicker";
		this.BatchExpiryDateTimePicker.Size = new System.Drawing.Size(200, 20);
		this.BatchExpiryDateTimePicker.TabIndex = 5;
		//
		//BatchCodeTextBox
		//
		this.BatchCodeTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.BatchHeadBindingSource, "BatchCode", true));
		this.BatchCodeTextBox.Location = new System.Drawing.Point(153, 53);
		this.BatchCodeTextBox.Name = "BatchCodeTextBox";
		this.BatchCodeTextBox.Size = new System.Drawing.Size(200, 20);
		this.BatchCodeTextBox.TabIndex = 3;
		//
		//AvailableQtyTxt
		//
		this.AvailableQtyTxt.BackColor = System.Drawing.Color.Black;
		this.AvailableQtyTxt.Font = new System.Drawing.Font("Arial", 14.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
		this.AvailableQtyTxt.ForeColor = System.Drawing.Color.Lime;
		this.AvailableQtyTxt.Location = new System.Drawing.Point(102, 343);
		this.AvailableQtyTxt.Name = "AvailableQtyTxt";
		this.AvailableQtyTxt.Size = new System.Drawing.Size(157, 23);
		this.AvailableQtyTxt.TabIndex = 364;
		this.AvailableQtyTxt.Text = "0";
		this.AvailableQtyTxt.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
		//
		//ItemSearchModeComboBox
		//
		this.ItemSearchModeComboBox.BackColor = System.Drawing.Color.Turquoise;
		this.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
		this.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
		this.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black;
		this.ItemSearchModeComboBox.FormattingEnabled = true;
		this.ItemSearchModeComboBox.Items.AddRange(new object[] {
			"Item Name Search",
			"Item Code Search",
			"Barcode Scan",
			"Def Language Search",
			"Batch Code Search"
		});
		this.ItemSearchModeComboBox.Location = new System.Drawing.Point(711, 53);
		this.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox";
		this.ItemSearchModeComboBox.Size = new System.Drawing.Size(148, 21);
		this.ItemSearchModeComboBox.TabIndex = 362;
		//
		//SearchText2
		//
		this.SearchText2.BackColor = System.Drawing.SystemColors.Control;
		this.SearchText2.Font = new System.Drawing.Font("Arial", 15.75f);
		this.SearchText2.Location = new System.Drawing.Point(315, 48);
		this.SearchText2.Name = "SearchText2";
		this.SearchText2.Size = new System.Drawing.Size(554, 32);
		this.SearchText2.TabIndex = 361;
		//
		//BatchHeadDataGridView
		//
		this.BatchHeadDataGridView.AllowUserToAddRows = false;
		this.BatchHeadDataGridView.AllowUserToDeleteRows = false;
		this.BatchHeadDataGridView.AutoGenerateColumns = false;
		this.BatchHeadDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
		this.BatchHeadDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
		this.BatchHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
		this.BatchHeadDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
		this.BatchHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
		this.BatchHeadDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
			this.DataGridViewTextBoxColumn6,
			this.DataGridViewTextBoxColumn4,
			this.DataGridViewTextBoxColumn2,
			this.DataGridViewTextBoxColumn3,
			this.BatchPackingDate,
			this.BatchMRP,
			this.BatchAvailableQty
		});
		this.BatchHeadDataGridView.DataSource = this.BatchHeadBindingSource;
		dataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
		dataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control;
		dataGridViewCellStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
		dataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText;
		dataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise;
		dataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black;
		dataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
		this.BatchHeadDataGridView.DefaultCellStyle = dataGridViewCellStyle1;
		this.BatchHeadDataGridView.Location = new System.Drawing.Point(270, 86);
		this.BatchHeadDataGridView.Name = "BatchHeadDataGridView";
		this.BatchHeadDataGridView.ReadOnly = true;
		this.BatchHeadDataGridView.RowHeadersVisible = false;
		this.BatchHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
		this.BatchHeadDataGridView.Size = new System.Drawing.Size(951, 475);
		this.BatchHeadDataGridView.TabIndex = 0;
		//
		//DataGridViewTextBoxColumn6
		//
		this.DataGridViewTextBoxColumn6.DataPropertyName = "BatchItemCode";
		this.DataGridViewTextBoxColumn6.HeaderText = "Item Code";
		this.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
		this.DataGridViewTextBoxColumn6.ReadOnly = true;
		this.DataGridViewTextBoxColumn6.Width = 250;
		//
		//DataGridViewTextBoxColumn4
		//
		this.DataGridViewTextBoxColumn4.DataPropertyName = "BatchItemName";
		this.DataGridViewTextBoxColumn4.HeaderText = "Item Name";
		this.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
		this.DataGridViewTextBoxColumn4.ReadOnly = true;
		this.DataGridViewTextBoxColumn4.Width = 250;
		//
		//DataGridViewTextBoxColumn2
		//
		this.DataGridViewTextBoxColumn2.DataPropertyName = "BatchCode";
		this.DataGridViewTextBoxColumn2.HeaderText = "BatchCode";
		this.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
		this.DataGridViewTextBoxColumn2.ReadOnly = true;
		this.DataGridViewTextBoxColumn2.Width = 130;
		//
		//DataGridViewTextBoxColumn3
		//
		this.DataGridViewTextBoxColumn3.DataPropertyName = "BatchExpiry";
		this.DataGridViewTextBoxColumn3.HeaderText = "Expiry Date";
		this.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
		this.DataGridViewTextBoxColumn3.ReadOnly = true;
		//
		//BatchPackingDate
		//
		this.BatchPackingDate.DataPropertyName = "BatchPackingDate";
		this.BatchPackingDate.HeaderText = "Prod Date";
		this.BatchPackingDate.Name = "BatchPackingDate";
		this.BatchPackingDate.ReadOnly = true;
		//
		//BatchMRP
		//
		this.BatchMRP.DataPropertyName = "BatchMRP";
		this.BatchMRP.HeaderText = "BatchMRP";
		this.BatchMRP.Name = "BatchMRP";
		this.BatchMRP.ReadOnly = true;
		this.BatchMRP.Visible = false;
		//
		//BatchAvailableQty
		//
		this.BatchAvailableQty.DataPropertyName = "BatchAvailableQty";
		dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter;
		dataGridViewCellStyle2.Format = "N3";
		dataGridViewCellStyle2.NullValue = null;
		this.BatchAvailableQty.DefaultCellStyle = dataGridViewCellStyle2;
		this.BatchAvailableQty.HeaderText = "Stock";
		this.BatchAvailableQty.Name = "BatchAvailableQty";
		this.BatchAvailableQty.ReadOnly = true;
		this.BatchAvailableQty.Width = 80;
		//
		//BindingNavigator1
		//
		this.BindingNavigator1.AddNewItem = this.ToolStripButton1;
		this.BindingNavigator1.BindingSource = this.BatchHeadBindingSource;
		this.BindingNavigator1.CountItem = this.ToolStripLabel1;
		this.BindingNavigator1.DeleteItem = this.ToolStripButton2;
		this.BindingNavigator1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
			this.ToolStripButton3,
			this.ToolStripButton4,
			this.ToolStripSeparator1,
			this.ToolStripTextBox1,
			this.ToolStripLabel1,
			this.ToolStripSeparator2,
			this.ToolStripButton5,
			this.ToolStripButton6,
			this.ToolStripSeparator3,
			this.ToolStripButton1,
			this.ToolStripButton2,
			this.ToolStripButton7
		});
		this.BindingNavigator1.Location = new System.Drawing.Point(0, 0);
		this.BindingNavigator1.MoveFirstItem = this.ToolStripButton3;
		this.BindingNavigator1.MoveLastItem = this.ToolStripButton6;
		this.BindingNavigator1.MoveNextItem = this.ToolStripButton5;
		this.BindingNavigator1.MovePreviousItem = this.ToolStripButton4;
		this.BindingNavigator1.Name = "BindingNavigator1";
		this.BindingNavigator1.PositionItem = this.ToolStripTextBox1;
		this.BindingNavigator1.Size = new System.Drawing.Size(1033, 25);
		this.BindingNavigator1.TabIndex = 372;
		this.BindingNavigator1.Text = "BindingNavigator1";
		this.BindingNavigator1.Visible = false;
		//
		//ToolStripButton1
		//
		this.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
        this.ToolStripButton1.Image = ((System.Drawing.Image)(resources.GetObject("ToolStripButton1.Image")));
		this.ToolStripButton1.Name = "ToolStripButton1";
		this.ToolStripButton1.RightToLeftAutoMirrorImage = true;
		this.ToolStripButton1.Size = new System.Drawing.Size(23, 22);
		this.ToolStripButton1.Text = "Add new";
		//
		//ToolStripLabel1
		//
		this.ToolStripLabel1.Name = "ToolStripLabel1";
		this.ToolStripLabel1.Size = new System.Drawing.Size(35, 22);
		this.ToolStripLabel1.Text = "of {0}";
		this.ToolStripLabel1.ToolTipText = "Total number of items";
		//
		//ToolStripButton2
		//
		this.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
        this.ToolStripButton2.Image = ((System.Drawing.Image)(resources.GetObject("ToolStripButton2.Image")));
		this.ToolStripButton2.Name = "ToolStripButton2";
		this.ToolStripButton2.RightToLeftAutoMirrorImage = true;
		this.ToolStripButton2.Size = new System.Drawing.Size(23, 22);
		this.ToolStripButton2.Text = "Delete";
		//
		//ToolStripButton3
		//
		this.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
        this.ToolStripButton3.Image = ((System.Drawing.Image)(resources.GetObject("ToolStripButton3.Image")));
		this.ToolStripButton3.Name = "ToolStripButton3";
		this.ToolStripButton3.RightToLeftAutoMirrorImage = true;
		this.ToolStripButton3.Size = new System.Drawing.Size(23, 22);
		this.ToolStripButton3.Text = "Move first";
		//
		//ToolStripButton4
		//
		this.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
        this.ToolStripButton4.Image = ((System.Drawing.Image)(resources.GetObject("ToolStripButton4.Image")));
		this.ToolStripButton4.Name = "ToolStripButton4";
		this.ToolStripButton4.RightToLeftAutoMirrorImage = true;
		this.ToolStripButton4.Size = new System.Drawing.Size(23, 22);
		this.ToolStripButton4.Text = "Move previous";
		//
		//ToolStripSeparator1
		//
		this.ToolStripSeparator1.Name = "ToolStripSeparator1";
		this.ToolStripSeparator1.Size = new System.Drawing.Size(6, 25);
		//
		//ToolStripTextBox1
		//
		this.ToolStripTextBox1.AccessibleName = "Position";
		this.ToolStripTextBox1.AutoSize = false;
		this.ToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9.0f);
		this.ToolStripTextBox1.Name = "ToolStripTextBox1";
		this.ToolStripTextBox1.Size = new System.Drawing.Size(50, 23);
		this.ToolStripTextBox1.Text = "0";
		this.ToolStripTextBox1.ToolTipText = "Current position";
		//
		//ToolStripSeparator2
		//
		this.ToolStripSeparator2.Name = "ToolStripSeparator2";
		this.ToolStripSeparator2.Size = new System.Drawing.Size(6, 25);
		//
		//ToolStripButton5
		//
		this.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
        this.ToolStripButton5.Image = ((System.Drawing.Image)(resources.GetObject("ToolStripButton5.Image")));
		this.ToolStripButton5.Name = "ToolStripButton5";
		this.ToolStripButton5.RightToLeftAutoMirrorImage = true;
		this.ToolStripButton5.Size = new System.Drawing.Size(23, 22);
		this.ToolStripButton5.Text = "Move next";
		//
		//ToolStripButton6
		//
		this.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
        this.ToolStripButton6.Image = ((System.Drawing.Image)(resources.GetObject("ToolStripButton6.Image")));
		this.ToolStripButton6.Name = "ToolStripButton6";
		this.ToolStripButton6.RightToLeftAutoMirrorImage = true;
		this.ToolStripButton6.Size = new System.Drawing.Size(23, 22);
		this.ToolStripButton6.Text = "Move last";
		//
		//ToolStripSeparator3
		//
		this.ToolStripSeparator3.Name = "ToolStripSeparator3";
		this.ToolStripSeparator3.Size = new System.Drawing.Size(6, 25);
		//
		//ToolStripButton7
		//
		this.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
        this.ToolStripButton7.Image = ((System.Drawing.Image)(resources.GetObject("ToolStripButton7.Image")));
		this.ToolStripButton7.Name = "ToolStripButton7";
		this.ToolStripButton7.Size = new System.Drawing.Size(23, 22);
		this.ToolStripButton7.Text = "Save Data";
		//
		//Panel3
		//
		this.Panel3.BackColor = System.Drawing.Color.Teal;
		this.Panel3.Controls.Add(this.RadioButton2);
		this.Panel3.Controls.Add(this.RadioButton1);
		this.Panel3.Controls.Add(this.Button6);
		this.Panel3.Controls.Add(this.Button3);
		this.Panel3.Controls.Add(this.Button1);
		this.Panel3.Controls.Add(this.DateTimePicker1);
		this.Panel3.Controls.Add(this.AvailableQtyTxt);
		this.Panel3.Controls.Add(this.StockClassCmb);
		this.Panel3.Controls.Add(this.Button12);
		this.Panel3.Controls.Add(this.NewDate);
		this.Panel3.Controls.Add(this.BranchCmb);
		this.Panel3.Controls.Add(this.Button2);
		this.Panel3.Controls.Add(this.Button11);
		this.Panel3.Controls.Add(this.ViewReport);
		this.Panel3.Controls.Add(this.GroupBox5);
		this.Panel3.Location = new System.Drawing.Point(-3, 43);
		this.Panel3.Name = "Panel3";
		this.Panel3.Size = new System.Drawing.Size(267, 542);
		this.Panel3.TabIndex = 370;
		//
		//GroupBox5
		//
		this.GroupBox5.Controls.Add(this.StkOutTxt);
		this.GroupBox5.Controls.Add(this.StkInTxt);
		this.GroupBox5.Controls.Add(this.TransactionsTBLDataGridView);
		this.GroupBox5.Location = new System.Drawing.Point(36, 344);
		this.GroupBox5.Name = "GroupBox5";
		this.GroupBox5.Size = new System.Drawing.Size(24, 16);
		this.GroupBox5.TabIndex = 397;
		this.GroupBox5.TabStop = false;
		//
		//StkOutTxt
		//
		this.StkOutTxt.Location = new System.Drawing.Point(312, 121);
		this.StkOutTxt.Name = "StkOutTxt";
		this.StkOutTxt.Size = new System.Drawing.Size(75, 20);
		this.StkOutTxt.TabIndex = 393;
		//
		//StkInTxt
		//
		this.StkInTxt.Location = new System.Drawing.Point(231, 121);
		this.StkInTxt.Name = "StkInTxt";
		this.StkInTxt.Size = new System.Drawing.Size(75, 20);
		this.StkInTxt.TabIndex = 392;
		//
		//TransactionsTBLDataGridView
		//
		this.TransactionsTBLDataGridView.AutoGenerateColumns = false;
		this.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
		this.TransactionsTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
			this.DataGridViewTextBoxColumn1,
			this.DataGridViewTextBoxColumn5,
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
			this.DataGridViewButtonColumn1,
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
			this.MStkLocation
		});
		this.TransactionsTBLDataGridView.DataSource = this.TransactionsTBLBindingSource;
		this.TransactionsTBLDataGridView.Location = new System.Drawing.Point(6, 19);
		this.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView";
		this.TransactionsTBLDataGridView.Size = new System.Drawing.Size(379, 96);
		this.TransactionsTBLDataGridView.TabIndex = 338;
		//
		//DataGridViewTextBoxColumn1
		//
		this.DataGridViewTextBoxColumn1.DataPropertyName = "MID";
		this.DataGridViewTextBoxColumn1.HeaderText = "MID";
		this.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
		this.DataGridViewTextBoxColumn1.ReadOnly = true;
		//
		//DataGridViewTextBoxColumn5
		//
		this.DataGridViewTextBoxColumn5.DataPropertyName = "MVoucherName";
		this.DataGridViewTextBoxColumn5.HeaderText = "MVoucherName";
		this.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
		//
		//DataGridViewTextBoxColumn7
		//
		this.DataGridViewTextBoxColumn7.DataPropertyName = "MVoucherType";
		this.DataGridViewTextBoxColumn7.HeaderText = "MVoucherType";
		this.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
		//
		//DataGridViewTextBoxColumn8
		//
		this.DataGridViewTextBoxColumn8.DataPropertyName = "MInvNo";
		this.DataGridViewTextBoxColumn8.HeaderText = "MInvNo";
		this.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
		//
		//DataGridViewTextBoxColumn9
		//
		this.DataGridViewTextBoxColumn9.DataPropertyName = "MParty";
		this.DataGridViewTextBoxColumn9.HeaderText = "MParty";
		this.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
		//
		//DataGridViewTextBoxColumn10
		//
		this.DataGridViewTextBoxColumn10.DataPropertyName = "MTaxNo";
		this.DataGridViewTextBoxColumn10.HeaderText = "MTaxNo";
		this.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
		//
		//DataGridViewTextBoxColumn11
		//
		this.DataGridViewTextBoxColumn11.DataPropertyName = "MReference";
		this.DataGridViewTextBoxColumn11.HeaderText = "MReference";
		this.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
		//
		//DataGridViewTextBoxColumn12
		//
		this.DataGridViewTextBoxColumn12.DataPropertyName = "MDate";
		dataGridViewCellStyle3.Format = "d";
		dataGridViewCellStyle3.NullValue = null;
		this.DataGridViewTextBoxColumn12.DefaultCellStyle = dataGridViewCellStyle3;
		this.DataGridViewTextBoxColumn12.HeaderText = "MDate";
		this.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
		//
		//DataGridViewTextBoxColumn13
		//
		this.DataGridViewTextBoxColumn13.DataPropertyName = "MTime";
		dataGridViewCellStyle4.Format = "t";
		dataGridViewCellStyle4.NullValue = null;
		this.DataGridViewTextBoxColumn13.DefaultCellStyle = dataGridViewCellStyle4;
		this.DataGridViewTextBoxColumn13.HeaderText = "MTime";
		this.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
		//
		//DataGridViewTextBoxColumn14
		//
		this.DataGridViewTextBoxColumn14.DataPropertyName = "MPriceList";
		this.DataGridViewTextBoxColumn14.HeaderText = "MPriceList";
		this.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
		//
		//DataGridViewTextBoxColumn15
		//
		this.DataGridViewTextBoxColumn15.DataPropertyName = "MEmployee";
		this.DataGridViewTextBoxColumn15.HeaderText = "MEmployee";
		this.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
		//
		//DataGridViewTextBoxColumn16
		//
		this.DataGridViewTextBoxColumn16.DataPropertyName = "MMop";
		this.DataGridViewTextBoxColumn16.HeaderText = "MMop";
		this.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
		//
		//DataGridViewTextBoxColumn17
		//
		this.DataGridViewTextBoxColumn17.DataPropertyName = "MUser";
		this.DataGridViewTextBoxColumn17.HeaderText = "MUser";
		this.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
		//
		//DataGridViewTextBoxColumn18
		//
		this.DataGridViewTextBoxColumn18.DataPropertyName = "MBranch";
		this.DataGridViewTextBoxColumn18.HeaderText = "MBranch";
		this.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
		//
		//DataGridViewTextBoxColumn19
		//
		this.DataGridViewTextBoxColumn19.DataPropertyName = "MSlNo";
		this.DataGridViewTextBoxColumn19.HeaderText = "MSlNo";
		this.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
		//
		//DataGridViewTextBoxColumn20
		//
		this.DataGridViewTextBoxColumn20.DataPropertyName = "MItemName";
		this.DataGridViewTextBoxColumn20.HeaderText = "MItemName";
		this.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
		//
		//DataGridViewTextBoxColumn21
		//
		this.DataGridViewTextBoxColumn21.DataPropertyName = "MItemNameOthLang";
		this.DataGridViewTextBoxColumn21.HeaderText = "MItemNameOthLang";
		this.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
		//
		//DataGridViewTextBoxColumn22
		//
		this.DataGridViewTextBoxColumn22.DataPropertyName = "MItemCode";
		this.DataGridViewTextBoxColumn22.HeaderText = "MItemCode";
		this.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
		//
		//DataGridViewTextBoxColumn23
		//
		this.DataGridViewTextBoxColumn23.DataPropertyName = "MBarcode";
		this.DataGridViewTextBoxColumn23.HeaderText = "MBarcode";
		this.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
		//
		//DataGridViewTextBoxColumn24
		//
		this.DataGridViewTextBoxColumn24.DataPropertyName = "MModeOfItem";
		this.DataGridViewTextBoxColumn24.HeaderText = "MModeOfItem";
		this.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
		//
		//DataGridViewTextBoxColumn25
		//
		this.DataGridViewTextBoxColumn25.DataPropertyName = "MUnit";
		this.DataGridViewTextBoxColumn25.HeaderText = "MUnit";
		this.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
		//
		//DataGridViewTextBoxColumn26
		//
		this.DataGridViewTextBoxColumn26.DataPropertyName = "MCategory";
		this.DataGridViewTextBoxColumn26.HeaderText = "MCategory";
		this.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
		//
		//DataGridViewTextBoxColumn27
		//
		this.DataGridViewTextBoxColumn27.DataPropertyName = "MManufacturer";
		this.DataGridViewTextBoxColumn27.HeaderText = "MManufacturer";
		this.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
		//
		//DataGridViewTextBoxColumn28
		//
		this.DataGridViewTextBoxColumn28.DataPropertyName = "MRack";
		this.DataGridViewTextBoxColumn28.HeaderText = "MRack";
		this.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
		//
		//DataGridViewButtonColumn1
		//
		this.DataGridViewButtonColumn1.DataPropertyName = "MBatchCode";
		this.DataGridViewButtonColumn1.HeaderText = "MBatchCode";
		this.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1";
		this.DataGridViewButtonColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.True;
		this.DataGridViewButtonColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic;
		//
		//DataGridViewTextBoxColumn29
		//
		this.DataGridViewTextBoxColumn29.DataPropertyName = "MBatchExpiry";
		this.DataGridViewTextBoxColumn29.HeaderText = "MBatchExpiry";
		this.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
		this.DataGridViewTextBoxColumn29.Resizable = System.Windows.Forms.DataGridViewTriState.True;
		//
		//DataGridViewTextBoxColumn30
		//
		this.DataGridViewTextBoxColumn30.DataPropertyName = "MTaxClass";
		this.DataGridViewTextBoxColumn30.HeaderText = "MTaxClass";
		this.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
		//
		//DataGridViewTextBoxColumn31
		//
		this.DataGridViewTextBoxColumn31.DataPropertyName = "MTaxPer";
		this.DataGridViewTextBoxColumn31.HeaderText = "MTaxPer";
		this.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
		//
		//DataGridViewTextBoxColumn32
		//
		this.DataGridViewTextBoxColumn32.DataPropertyName = "MQty";
		this.DataGridViewTextBoxColumn32.HeaderText = "MQty";
		this.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
		//
		//DataGridViewTextBoxColumn33
		//
		this.DataGridViewTextBoxColumn33.DataPropertyName = "MQtyIN";
		this.DataGridViewTextBoxColumn33.HeaderText = "MQtyIN";
		this.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
		//
		//DataGridViewTextBoxColumn34
		//
		this.DataGridViewTextBoxColumn34.DataPropertyName = "MQtyOUT";
		this.DataGridViewTextBoxColumn34.HeaderText = "MQtyOUT";
		this.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
		//
		//DataGridViewTextBoxColumn35
		//
		this.DataGridViewTextBoxColumn35.DataPropertyName = "MRate";
		this.DataGridViewTextBoxColumn35.HeaderText = "MRate";
		this.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35";
		//
		//DataGridViewTextBoxColumn36
		//
		this.DataGridViewTextBoxColumn36.DataPropertyName = "MDiscountPercPerItem";
		this.DataGridViewTextBoxColumn36.HeaderText = "MDiscountPercPerItem";
		this.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36";
		//
		//DataGridViewTextBoxColumn37
		//
		this.DataGridViewTextBoxColumn37.DataPropertyName = "MDiscAmtPerItem";
		this.DataGridViewTextBoxColumn37.HeaderText = "MDiscAmtPerItem";
		this.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37";
		//
		//DataGridViewTextBoxColumn38
		//
		this.DataGridViewTextBoxColumn38.DataPropertyName = "MTaxableRatePerItem";
		this.DataGridViewTextBoxColumn38.HeaderText = "MTaxableRatePerItem";
		this.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38";
		//
		//DataGridViewTextBoxColumn39
		//
		this.DataGridViewTextBoxColumn39.DataPropertyName = "MTaxRatePerItem";
		this.DataGridViewTextBoxColumn39.HeaderText = "MTaxRatePerItem";
		this.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
		//
		//DataGridViewTextBoxColumn40
		//
		this.DataGridViewTextBoxColumn40.DataPropertyName = "MTaxableRateWithTax";
		this.DataGridViewTextBoxColumn40.HeaderText = "MTaxableRateWithTax";
		this.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40";
		//
		//DataGridViewTextBoxColumn41
		//
		this.DataGridViewTextBoxColumn41.DataPropertyName = "MSgstPer";
		this.DataGridViewTextBoxColumn41.HeaderText = "MSgstPer";
		this.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41";
		//
		//DataGridViewTextBoxColumn42
		//
		this.DataGridViewTextBoxColumn42.DataPropertyName = "MSgstAmtTotal";
		this.DataGridViewTextBoxColumn42.HeaderText = "MSgstAmtTotal";
		this.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
		//
		//DataGridViewTextBoxColumn43
		//
		this.DataGridViewTextBoxColumn43.DataPropertyName = "MCgstPer";
		this.DataGridViewTextBoxColumn43.HeaderText = "MCgstPer";
		this.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43";
		//
		//DataGridViewTextBoxColumn44
		//
		this.DataGridViewTextBoxColumn44.DataPropertyName = "MCgstAmtTotal";
		this.DataGridViewTextBoxColumn44.HeaderText = "MCgstAmtTotal";
		this.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44";
		//
		//DataGridViewTextBoxColumn45
		//
		this.DataGridViewTextBoxColumn45.DataPropertyName = "MIGstPer";
		this.DataGridViewTextBoxColumn45.HeaderText = "MIGstPer";
		this.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45";
		//
		//DataGridViewTextBoxColumn46
		//
		this.DataGridViewTextBoxColumn46.DataPropertyName = "MIgstAmtTotal";
		this.DataGridViewTextBoxColumn46.HeaderText = "MIgstAmtTotal";
		this.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
		//
		//DataGridViewTextBoxColumn47
		//
		this.DataGridViewTextBoxColumn47.DataPropertyName = "MCessPer";
		this.DataGridViewTextBoxColumn47.HeaderText = "MCessPer";
		this.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47";
		//
		//DataGridViewTextBoxColumn48
		//
		this.DataGridViewTextBoxColumn48.DataPropertyName = "MCessAmtTotal";
		this.DataGridViewTextBoxColumn48.HeaderText = "MCessAmtTotal";
		this.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48";
		//
		//DataGridViewTextBoxColumn49
		//
		this.DataGridViewTextBoxColumn49.DataPropertyName = "MGrandTotal";
		this.DataGridViewTextBoxColumn49.HeaderText = "MGrandTotal";
		this.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
		//
		//DataGridViewTextBoxColumn50
		//
		this.DataGridViewTextBoxColumn50.DataPropertyName = "MDiscountTotal";
		this.DataGridViewTextBoxColumn50.HeaderText = "MDiscountTotal";
		this.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
		//
		//DataGridViewTextBoxColumn51
		//
		this.DataGridViewTextBoxColumn51.DataPropertyName = "MTaxableTotal";
		this.DataGridViewTextBoxColumn51.HeaderText = "MTaxableTotal";
		this.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
		//
		//DataGridViewTextBoxColumn52
		//
		this.DataGridViewTextBoxColumn52.DataPropertyName = "MTaxTotal";
		this.DataGridViewTextBoxColumn52.HeaderText = "MTaxTotal";
		this.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52";
		//
		//DataGridViewTextBoxColumn53
		//
		this.DataGridViewTextBoxColumn53.DataPropertyName = "MNetTotal";
		this.DataGridViewTextBoxColumn53.HeaderText = "MNetTotal";
		this.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53";
		//
		//DataGridViewTextBoxColumn54
		//
		this.DataGridViewTextBoxColumn54.DataPropertyName = "MCostRate";
		this.DataGridViewTextBoxColumn54.HeaderText = "MCostRate";
		this.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54";
		//
		//DataGridViewTextBoxColumn55
		//
		this.DataGridViewTextBoxColumn55.DataPropertyName = "MSalesRate";
		this.DataGridViewTextBoxColumn55.HeaderText = "MSalesRate";
		this.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55";
		//
		//DataGridViewTextBoxColumn56
		//
		this.DataGridViewTextBoxColumn56.DataPropertyName = "MWholeSaleRate";
		this.DataGridViewTextBoxColumn56.HeaderText = "MWholeSaleRate";
		this.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56";
		//
		//DataGridViewTextBoxColumn57
		//
		this.DataGridViewTextBoxColumn57.DataPropertyName = "MMrpRate";
		this.DataGridViewTextBoxColumn57.HeaderText = "MMrpRate";
		this.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57";
		//
		//DataGridViewTextBoxColumn58
		//
		this.DataGridViewTextBoxColumn58.DataPropertyName = "MProfitPerQty";
		this.DataGridViewTextBoxColumn58.HeaderText = "MProfitPerQty";
		this.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58";
		//
		//DataGridViewTextBoxColumn59
		//
		this.DataGridViewTextBoxColumn59.DataPropertyName = "MProfitTotal";
		this.DataGridViewTextBoxColumn59.HeaderText = "MProfitTotal";
		this.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59";
		//
		//DataGridViewTextBoxColumn60
		//
		this.DataGridViewTextBoxColumn60.DataPropertyName = "MLineDescription";
		this.DataGridViewTextBoxColumn60.HeaderText = "MLineDescription";
		this.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60";
		//
		//DataGridViewTextBoxColumn61
		//
		this.DataGridViewTextBoxColumn61.DataPropertyName = "MProcessingStatus";
		this.DataGridViewTextBoxColumn61.HeaderText = "MProcessingStatus";
		this.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61";
		//
		//MBatchStatus
		//
		this.MBatchStatus.DataPropertyName = "MBatchStatus";
		this.MBatchStatus.HeaderText = "MBatchStatus";
		this.MBatchStatus.Name = "MBatchStatus";
		//
		//MUnitConvStatus
		//
		this.MUnitConvStatus.DataPropertyName = "MUnitConvStatus";
		this.MUnitConvStatus.HeaderText = "MUnitConvStatus";
		this.MUnitConvStatus.Name = "MUnitConvStatus";
		//
		//MDestinationBranch
		//
		this.MDestinationBranch.DataPropertyName = "MDestinationBranch";
		this.MDestinationBranch.HeaderText = "MDestinationBranch";
		this.MDestinationBranch.Name = "MDestinationBranch";
		//
		//MTransactionBranch
		//
		this.MTransactionBranch.DataPropertyName = "MTransactionBranch";
		this.MTransactionBranch.HeaderText = "MTransactionBranch";
		this.MTransactionBranch.Name = "MTransactionBranch";
		//
		//MProcessStatus
		//
		this.MProcessStatus.DataPropertyName = "MProcessStatus";
		this.MProcessStatus.HeaderText = "MProcessStatus";
		this.MProcessStatus.Name = "MProcessStatus";
		//
		//MBatchPackingDt
		//
		this.MBatchPackingDt.DataPropertyName = "MBatchPackingDt";
		this.MBatchPackingDt.HeaderText = "MBatchPackingDt";
		this.MBatchPackingDt.Name = "MBatchPackingDt";
		//
		//MItemDescription
		//
		this.MItemDescription.DataPropertyName = "MItemDescription";
		this.MItemDescription.HeaderText = "MItemDescription";
		this.MItemDescription.Name = "MItemDescription";
		//
		//MImportingReference
		//
		this.MImportingReference.DataPropertyName = "MImportingReference";
		this.MImportingReference.HeaderText = "MImportingReference";
		this.MImportingReference.Name = "MImportingReference";
		//
		//MPartyItemReference
		//
		this.MPartyItemReference.DataPropertyName = "MPartyItemReference";
		this.MPartyItemReference.HeaderText = "MPartyItemReference";
		this.MPartyItemReference.Name = "MPartyItemReference";
		//
		//MWarranty
		//
		this.MWarranty.DataPropertyName = "MWarranty";
		this.MWarranty.HeaderText = "MWarranty";
		this.MWarranty.Name = "MWarranty";
		//
		//MCountryOfOrigin
		//
		this.MCountryOfOrigin.DataPropertyName = "MCountryOfOrigin";
		this.MCountryOfOrigin.HeaderText = "MCountryOfOrigin";
		this.MCountryOfOrigin.Name = "MCountryOfOrigin";
		//
		//MCustomize1
		//
		this.MCustomize1.DataPropertyName = "MCustomize1";
		this.MCustomize1.HeaderText = "MCustomize1";
		this.MCustomize1.Name = "MCustomize1";
		//
		//MCustomize2
		//
		this.MCustomize2.DataPropertyName = "MCustomize2";
		this.MCustomize2.HeaderText = "MCustomize2";
		this.MCustomize2.Name = "MCustomize2";
		//
		//MCustomize3
		//
		this.MCustomize3.DataPropertyName = "MCustomize3";
		this.MCustomize3.HeaderText = "MCustomize3";
		this.MCustomize3.Name = "MCustomize3";
		//
		//MImportVoucher
		//
		this.MImportVoucher.DataPropertyName = "MImportVoucher";
		this.MImportVoucher.HeaderText = "MImportVoucher";
		this.MImportVoucher.Name = "MImportVoucher";
		//
		//MImportVoucherNo
		//
		this.MImportVoucherNo.DataPropertyName = "MImportVoucherNo";
		this.MImportVoucherNo.HeaderText = "MImportVoucherNo";
		this.MImportVoucherNo.Name = "MImportVoucherNo";
		//
		//MImportVoucherReference
		//
		this.MImportVoucherReference.DataPropertyName = "MImportVoucherReference";
		this.MImportVoucherReference.HeaderText = "MImportVoucherReference";
		this.MImportVoucherReference.Name = "MImportVoucherReference";
		//
		//MImportVoucherDate
		//
		this.MImportVoucherDate.DataPropertyName = "MImportVoucherDate";
		this.MImportVoucherDate.HeaderText = "MImportVoucherDate";
		this.MImportVoucherDate.Name = "MImportVoucherDate";
		//
		//MStkLocation
		//
		this.MStkLocation.DataPropertyName = "MStkLocation";
		this.MStkLocation.HeaderText = "MStkLocation";
		this.MStkLocation.Name = "MStkLocation";
		//
		//TransactionsTBLBindingSource
		//
		this.TransactionsTBLBindingSource.DataMember = "TransactionsTBL";
		this.TransactionsTBLBindingSource.DataSource = this.DordaFenDBDataSet;
		//
		//RadioButton2
		//
		this.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button;
		this.RadioButton2.AutoSize = true;
		this.RadioButton2.Checked = true;
		this.RadioButton2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
		this.RadioButton2.Location = new System.Drawing.Point(123, 458);
		this.RadioButton2.Name = "RadioButton2";
		this.RadioButton2.Size = new System.Drawing.Size(135, 25);
		this.RadioButton2.TabIndex = 392;
		this.RadioButton2.TabStop = true;
		this.RadioButton2.Text = "Stock Abailable Batches";
		this.RadioButton2.UseVisualStyleBackColor = true;
		//
		//RadioButton1
		//
		this.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button;
		this.RadioButton1.AutoSize = true;
		this.RadioButton1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
		this.RadioButton1.Location = new System.Drawing.Point(11, 458);
		this.RadioButton1.Name = "RadioButton1";
		this.RadioButton1.Size = new System.Drawing.Size(108, 25);
		this.RadioButton1.TabIndex = 377;
		this.RadioButton1.Text = "     All Batches       ";
		this.RadioButton1.UseVisualStyleBackColor = true;
		//
		//Button6
		//
		this.Button6.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black;
		this.Button6.FlatAppearance.BorderSize = 0;
		this.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
		this.Button6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
		this.Button6.ForeColor = System.Drawing.Color.White;
		this.Button6.Location = new System.Drawing.Point(207, 368);
		this.Button6.Name = "Button6";
		this.Button6.Size = new System.Drawing.Size(52, 21);
		this.Button6.TabIndex = 391;
		this.Button6.Text = "Refresh";
		this.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
		this.Button6.UseVisualStyleBackColor = false;
		//
		//Button3
		//
		this.Button3.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black;
		this.Button3.FlatAppearance.BorderSize = 0;
		this.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
		this.Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
		this.Button3.ForeColor = System.Drawing.Color.White;
		this.Button3.Location = new System.Drawing.Point(11, 343);
		this.Button3.Name = "Button3";
		this.Button3.Size = new System.Drawing.Size(91, 23);
		this.Button3.TabIndex = 390;
		this.Button3.Text = "Stock On Hand";
		this.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
		this.Button3.UseVisualStyleBackColor = false;
		//
		//Button1
		//
		this.Button1.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black;
		this.Button1.FlatAppearance.BorderSize = 0;
		this.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
		this.Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
		this.Button1.ForeColor = System.Drawing.Color.White;
		this.Button1.Location = new System.Drawing.Point(11, 435);
		this.Button1.Name = "Button1";
		this.Button1.Size = new System.Drawing.Size(91, 19);
		this.Button1.TabIndex = 389;
		this.Button1.Text = "Date";
		this.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
		this.Button1.UseVisualStyleBackColor = false;
		//
		//DateTimePicker1
		//
		this.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short;
		this.DateTimePicker1.Location = new System.Drawing.Point(102, 435);
		this.DateTimePicker1.Name = "DateTimePicker1";
		this.DateTimePicker1.Size = new System.Drawing.Size(157, 20);
		this.DateTimePicker1.TabIndex = 388;
		//
		//StockClassCmb
		//
		this.StockClassCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
		this.StockClassCmb.FormattingEnabled = true;
		this.StockClassCmb.Items.AddRange(new object[] {
			"Expiry Date",
			"Production Date"
		});
		this.StockClassCmb.Location = new System.Drawing.Point(102, 391);
		this.StockClassCmb.Name = "StockClassCmb";
		this.StockClassCmb.Size = new System.Drawing.Size(157, 21);
		this.StockClassCmb.TabIndex = 383;
		//
		//Button12
		//
		this.Button12.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black;
		this.Button12.FlatAppearance.BorderSize = 0;
		this.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
		this.Button12.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
		this.Button12.ForeColor = System.Drawing.Color.White;
		this.Button12.Location = new System.Drawing.Point(11, 414);
		this.Button12.Name = "Button12";
		this.Button12.Size = new System.Drawing.Size(91, 19);
		this.Button12.TabIndex = 387;
		this.Button12.Text = "Date";
		this.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
		this.Button12.UseVisualStyleBackColor = false;
		//
		//NewDate
		//
		this.NewDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
		this.NewDate.Location = new System.Drawing.Point(102, 414);
		this.NewDate.Name = "NewDate";
		this.NewDate.Size = new System.Drawing.Size(157, 20);
		this.NewDate.TabIndex = 381;
		//
		//BranchCmb
		//
		this.BranchCmb.DataSource = this.BranchHeadTblBindingSource;
		this.BranchCmb.DisplayMember = "BranchName";
		this.BranchCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
		this.BranchCmb.FormattingEnabled = true;
		this.BranchCmb.Location = new System.Drawing.Point(102, 368);
		this.BranchCmb.Name = "BranchCmb";
		this.BranchCmb.Size = new System.Drawing.Size(108, 21);
		this.BranchCmb.TabIndex = 382;
		//
		//Button2
		//
		this.Button2.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black;
		this.Button2.FlatAppearance.BorderSize = 0;
		this.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
		this.Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
		this.Button2.ForeColor = System.Drawing.Color.White;
		this.Button2.Location = new System.Drawing.Point(11, 391);
		this.Button2.Name = "Button2";
		this.Button2.Size = new System.Drawing.Size(91, 21);
		this.Button2.TabIndex = 386;
		this.Button2.Text = "Condition";
		this.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
		this.Button2.UseVisualStyleBackColor = false;
		//
		//Button11
		//
		this.Button11.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black;
		this.Button11.FlatAppearance.BorderSize = 0;
		this.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
		this.Button11.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
		this.Button11.ForeColor = System.Drawing.Color.White;
		this.Button11.Location = new System.Drawing.Point(11, 368);
		this.Button11.Name = "Button11";
		this.Button11.Size = new System.Drawing.Size(91, 21);
		this.Button11.TabIndex = 385;
		this.Button11.Text = "Branch";
		this.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
		this.Button11.UseVisualStyleBackColor = false;
		//
		//ViewReport
		//
		this.ViewReport.BackColor = System.Drawing.Color.FromArgb(0, 64, 64);
		this.ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
		this.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White;
		this.ViewReport.FlatAppearance.BorderSize = 0;
		this.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
		this.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
		this.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
		this.ViewReport.Font = new System.Drawing.Font("Arial", 12.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
		this.ViewReport.ForeColor = System.Drawing.Color.White;
		this.ViewReport.Location = new System.Drawing.Point(11, 487);
		this.ViewReport.Name = "ViewReport";
		this.ViewReport.Size = new System.Drawing.Size(248, 35);
		this.ViewReport.TabIndex = 384;
		this.ViewReport.Text = "Load Report";
		this.ViewReport.UseVisualStyleBackColor = false;
		//
		//RectangleShape2
		//
		this.RectangleShape2.BackColor = System.Drawing.Color.Transparent;
		this.RectangleShape2.BorderColor = System.Drawing.Color.Teal;
		this.RectangleShape2.BorderWidth = 6;
		this.RectangleShape2.Location = new System.Drawing.Point(1238, 415);
		this.RectangleShape2.Name = "RectangleShape2";
		this.RectangleShape2.Size = new System.Drawing.Size(16, 75);
		//
		//ShapeContainer1
		//
		this.ShapeContainer1.Location = new System.Drawing.Point(0, 0);
		this.ShapeContainer1.Margin = new System.Windows.Forms.Padding(0);
		this.ShapeContainer1.Name = "ShapeContainer1";
		this.ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] {
			this.RectangleShape2
		});
		this.ShapeContainer1.Size = new System.Drawing.Size(1233, 576);
		this.ShapeContainer1.TabIndex = 375;
		this.ShapeContainer1.TabStop = false;
		//
		//Timer1
		//
		this.Timer1.Interval = 500;
		//
		//Button29
		//
		this.Button29.BackColor = System.Drawing.Color.Teal;
		this.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
		this.Button29.FlatAppearance.BorderColor = System.Drawing.Color.White;
		this.Button29.FlatAppearance.BorderSize = 0;
		this.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
		this.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
		this.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
		this.Button29.Font = new System.Drawing.Font("Arial", 14.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
		this.Button29.ForeColor = System.Drawing.Color.White;
        this.Button29.Image = ((System.Drawing.Image)(resources.GetObject("Button29.Image")));
		this.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
		this.Button29.Location = new System.Drawing.Point(270, 48);
		this.Button29.Name = "Button29";
		this.Button29.Size = new System.Drawing.Size(45, 32);
		this.Button29.TabIndex = 376;
		this.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
		this.Button29.UseVisualStyleBackColor = false;
		//
		//PictureBox1
		//
		this.PictureBox1.Image = (System.Drawing.Image)resources.GetObject("PictureBox1.Image");
		this.PictureBox1.Location = new System.Drawing.Point(270, 48);
		this.PictureBox1.Name = "PictureBox1";
		this.PictureBox1.Size = new System.Drawing.Size(951, 517);
		this.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage;
		this.PictureBox1.TabIndex = 396;
		this.PictureBox1.TabStop = false;
		//
		//Timer2
		//
		this.Timer2.Enabled = true;
		this.Timer2.Interval = 1000;
		//
		//TransactionsTBLTableAdapter
		//
		this.TransactionsTBLTableAdapter.ClearBeforeFill = true;
		//
		//ExpiryReportFrm
		//
		this.AutoScaleDimensions = new System.Drawing.SizeF(6.0f, 13.0f);
		this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
		this.ClientSize = new System.Drawing.Size(1233, 576);
		this.Controls.Add(this.PictureBox1);
		this.Controls.Add(this.Button29);
		this.Controls.Add(this.BatchHeadDataGridView);
		this.Controls.Add(this.ItemSearchModeComboBox);
		this.Controls.Add(this.GroupBox2);
		this.Controls.Add(this.Panel2);
		this.Controls.Add(this.GroupBox1);
		this.Controls.Add(this.BindingNavigator1);
		this.Controls.Add(this.Panel3);
		this.Controls.Add(this.BatchHeadBindingNavigator);
		this.Controls.Add(this.SearchText2);
		this.Controls.Add(this.ShapeContainer1);
		this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
		this.Name = "ExpiryReportFrm";
		this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
		this.Text = "ExpiryReportFrm";
		((System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).EndInit();
		((System.ComponentModel.ISupportInitialize)this.BatchHeadBindingSource).EndInit();
		((System.ComponentModel.ISupportInitialize)this.BatchHeadBindingNavigator).EndInit();
		this.BatchHeadBindingNavigator.ResumeLayout(false);
		this.BatchHeadBindingNavigator.PerformLayout();
		((System.ComponentModel.ISupportInitialize)this.BranchHeadTblBindingSource).EndInit();
		this.GroupBox2.ResumeLayout(false);
		this.GroupBox2.PerformLayout();
		this.Panel2.ResumeLayout(false);
		this.Panel2.PerformLayout();
		this.GroupBox1.ResumeLayout(false);
		this.GroupBox1.PerformLayout();
		((System.ComponentModel.ISupportInitialize)this.BatchHeadDataGridView).EndInit();
		((System.ComponentModel.ISupportInitialize)this.BindingNavigator1).EndInit();
		this.BindingNavigator1.ResumeLayout(false);
		this.BindingNavigator1.PerformLayout();
		this.Panel3.ResumeLayout(false);
		this.Panel3.PerformLayout();
		this.GroupBox5.ResumeLayout(false);
		this.GroupBox5.PerformLayout();
		((System.ComponentModel.ISupportInitialize)this.TransactionsTBLDataGridView).EndInit();
		((System.ComponentModel.ISupportInitialize)this.TransactionsTBLBindingSource).EndInit();
		((System.ComponentModel.ISupportInitialize)this.PictureBox1).EndInit();
		this.ResumeLayout(false);
		this.PerformLayout();
	}
}
}
