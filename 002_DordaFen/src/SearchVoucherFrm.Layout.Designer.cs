using Microsoft.VisualBasic.CompilerServices;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Windows.Forms;

namespace DordaFen
{
	[DesignerGenerated]
	public partial class SearchVoucherFrm : Form
	{
		[DebuggerStepThrough]
		private void InitializeComponent()
		{
      this.components = new System.ComponentModel.Container();
      System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(SearchVoucherFrm));
      System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
      System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
      System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
      this.TransactionSingleTBLBindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
      this.BindingNavigatorAddNewItem = new System.Windows.Forms.ToolStripButton();
      this.TransactionSingleTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
      this.DordaFenDBDataSet = new DordaFen.DordaFenDBDataSet();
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
      this.TransactionSingleTBLBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
      this.TransactionSingleTBLDataGridView = new System.Windows.Forms.DataGridView();
      this.DataGridViewTextBoxColumn118 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.DataGridViewTextBoxColumn114 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.MSParyt = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.DataGridViewTextBoxColumn117 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.MSRef1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.MSRef2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.MSRef3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.MSRef4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.MSRef5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.MSRef6 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.MSRef7 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.MSRef8 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.MSRef9 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.MSRef10 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.MSNetTotal = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.DateTimePicker1 = new System.Windows.Forms.DateTimePicker();
      this.DateTimePicker2 = new System.Windows.Forms.DateTimePicker();
      this.FillByMSVoucherNameMSBranchToolStrip = new System.Windows.Forms.ToolStrip();
      this.MSVoucherNameToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSVoucherNameToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.MSBranchToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSBranchToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.MSDateToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSDateToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.MSDate2ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSDate2ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.FillByMSVoucherNameMSBranchToolStripButton = new System.Windows.Forms.ToolStripButton();
      this.TabControl1 = new System.Windows.Forms.TabControl();
      this.TabPage1 = new System.Windows.Forms.TabPage();
      this.TodayBBtn = new System.Windows.Forms.Button();
      this.AllBttn = new System.Windows.Forms.Button();
      this.year1Btn = new System.Windows.Forms.Button();
      this.YesterdayBtn = new System.Windows.Forms.Button();
      this.Btb30Day = new System.Windows.Forms.Button();
      this.Btn7D = new System.Windows.Forms.Button();
      this.TabPage2 = new System.Windows.Forms.TabPage();
      this.CusRefSearchBTN10 = new System.Windows.Forms.Button();
      this.CusRefSearchTxt10 = new System.Windows.Forms.TextBox();
      this.CusRefSearchLBL10 = new System.Windows.Forms.Label();
      this.CusRefSearchBTN9 = new System.Windows.Forms.Button();
      this.CusRefSearchTxt9 = new System.Windows.Forms.TextBox();
      this.CusRefSearchLBL9 = new System.Windows.Forms.Label();
      this.CusRefSearchBTN8 = new System.Windows.Forms.Button();
      this.CusRefSearchTxt8 = new System.Windows.Forms.TextBox();
      this.CusRefSearchLBL8 = new System.Windows.Forms.Label();
      this.CusRefSearchBTN7 = new System.Windows.Forms.Button();
      this.CusRefSearchTxt7 = new System.Windows.Forms.TextBox();
      this.CusRefSearchLBL7 = new System.Windows.Forms.Label();
      this.CusRefSearchBTN6 = new System.Windows.Forms.Button();
      this.CusRefSearchTxt6 = new System.Windows.Forms.TextBox();
      this.CusRefSearchLBL6 = new System.Windows.Forms.Label();
      this.CusRefSearchBTN5 = new System.Windows.Forms.Button();
      this.CusRefSearchTxt5 = new System.Windows.Forms.TextBox();
      this.CusRefSearchLBL5 = new System.Windows.Forms.Label();
      this.CusRefSearchBTN4 = new System.Windows.Forms.Button();
      this.CusRefSearchTxt4 = new System.Windows.Forms.TextBox();
      this.CusRefSearchLBL4 = new System.Windows.Forms.Label();
      this.CusRefSearchBTN3 = new System.Windows.Forms.Button();
      this.CusRefSearchTxt3 = new System.Windows.Forms.TextBox();
      this.CusRefSearchLBL3 = new System.Windows.Forms.Label();
      this.CusRefSearchBTN2 = new System.Windows.Forms.Button();
      this.CusRefSearchTxt2 = new System.Windows.Forms.TextBox();
      this.CusRefSearchLBL2 = new System.Windows.Forms.Label();
      this.CusRefSearchBTN1 = new System.Windows.Forms.Button();
      this.CusRefSearchTxt1 = new System.Windows.Forms.TextBox();
      this.CusRefSearchLBL1 = new System.Windows.Forms.Label();
      this.DefReferenceBTN = new System.Windows.Forms.Button();
      this.DefReferenceTxt = new System.Windows.Forms.TextBox();
      this.DefReferenceLBL = new System.Windows.Forms.Label();
      this.TabPage3 = new System.Windows.Forms.TabPage();
      this.Label1 = new System.Windows.Forms.Label();
      this.TodayPic = new System.Windows.Forms.DateTimePicker();
      this.VCRefHeadDataGridView = new System.Windows.Forms.DataGridView();
      this.VRID = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.DataGridViewTextBoxColumn6 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.DataGridViewTextBoxColumn7 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.DataGridViewTextBoxColumn8 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.DataGridViewTextBoxColumn9 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.DataGridViewTextBoxColumn10 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.DataGridViewTextBoxColumn11 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.DataGridViewTextBoxColumn12 = new System.Windows.Forms.DataGridViewTextBoxColumn();
      this.VCRefHeadBindingSource = new System.Windows.Forms.BindingSource(this.components);
      this.FillByRefToolStrip = new System.Windows.Forms.ToolStrip();
      this.RefVoucherToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.RefVoucherToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.FillByRefToolStripButton = new System.Windows.Forms.ToolStripButton();
      this.FillByMSReferenceToolStrip = new System.Windows.Forms.ToolStrip();
      this.MSReferenceToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSReferenceToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.FillByMSReferenceToolStripButton = new System.Windows.Forms.ToolStripButton();
      this.FillByMSReferenceBVRToolStrip = new System.Windows.Forms.ToolStrip();
      this.MSBranchToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
      this.MSBranchToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
      this.MSVoucherNameToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
      this.MSVoucherNameToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
      this.MSReferenceToolStripLabel1 = new System.Windows.Forms.ToolStripLabel();
      this.MSReferenceToolStripTextBox1 = new System.Windows.Forms.ToolStripTextBox();
      this.FillByMSReferenceBVRToolStripButton = new System.Windows.Forms.ToolStripButton();
      this.TransactionSingleTBLTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter();
      this.TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
      this.VCRefHeadTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.VCRefHeadTableAdapter();
      this.FillByMSRef1ToolStrip = new System.Windows.Forms.ToolStrip();
      this.MSBranchToolStripLabel2 = new System.Windows.Forms.ToolStripLabel();
      this.MSBranchToolStripTextBox2 = new System.Windows.Forms.ToolStripTextBox();
      this.MSVoucherNameToolStripLabel2 = new System.Windows.Forms.ToolStripLabel();
      this.MSVoucherNameToolStripTextBox2 = new System.Windows.Forms.ToolStripTextBox();
      this.MSRef1ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSRef1ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.FillByMSRef1ToolStripButton = new System.Windows.Forms.ToolStripButton();
      this.FillByMSRef2ToolStrip = new System.Windows.Forms.ToolStrip();
      this.MSBranchToolStripLabel3 = new System.Windows.Forms.ToolStripLabel();
      this.MSBranchToolStripTextBox3 = new System.Windows.Forms.ToolStripTextBox();
      this.MSVoucherNameToolStripLabel3 = new System.Windows.Forms.ToolStripLabel();
      this.MSVoucherNameToolStripTextBox3 = new System.Windows.Forms.ToolStripTextBox();
      this.MSRef2ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSRef2ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.FillByMSRef2ToolStripButton = new System.Windows.Forms.ToolStripButton();
      this.FillByMSRef3ToolStrip = new System.Windows.Forms.ToolStrip();
      this.MSBranchToolStripLabel4 = new System.Windows.Forms.ToolStripLabel();
      this.MSBranchToolStripTextBox4 = new System.Windows.Forms.ToolStripTextBox();
      this.MSVoucherNameToolStripLabel4 = new System.Windows.Forms.ToolStripLabel();
      this.MSVoucherNameToolStripTextBox4 = new System.Windows.Forms.ToolStripTextBox();
      this.MSRef3ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSRef3ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.FillByMSRef3ToolStripButton = new System.Windows.Forms.ToolStripButton();
      this.FillByMSRef4ToolStrip = new System.Windows.Forms.ToolStrip();
      this.MSBranchToolStripLabel5 = new System.Windows.Forms.ToolStripLabel();
      this.MSBranchToolStripTextBox5 = new System.Windows.Forms.ToolStripTextBox();
      this.MSVoucherNameToolStripLabel5 = new System.Windows.Forms.ToolStripLabel();
      this.MSVoucherNameToolStripTextBox5 = new System.Windows.Forms.ToolStripTextBox();
      this.MSRef4ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSRef4ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.FillByMSRef4ToolStripButton = new System.Windows.Forms.ToolStripButton();
      this.FillByMSRef5ToolStrip = new System.Windows.Forms.ToolStrip();
      this.MSBranchToolStripLabel6 = new System.Windows.Forms.ToolStripLabel();
      this.MSBranchToolStripTextBox6 = new System.Windows.Forms.ToolStripTextBox();
      this.MSVoucherNameToolStripLabel6 = new System.Windows.Forms.ToolStripLabel();
      this.MSVoucherNameToolStripTextBox6 = new System.Windows.Forms.ToolStripTextBox();
      this.MSRef5ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSRef5ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.FillByMSRef5ToolStripButton = new System.Windows.Forms.ToolStripButton();
      this.FillByMSRef6ToolStrip = new System.Windows.Forms.ToolStrip();
      this.MSBranchToolStripLabel7 = new System.Windows.Forms.ToolStripLabel();
      this.MSBranchToolStripTextBox7 = new System.Windows.Forms.ToolStripTextBox();
      this.MSVoucherNameToolStripLabel7 = new System.Windows.Forms.ToolStripLabel();
      this.MSVoucherNameToolStripTextBox7 = new System.Windows.Forms.ToolStripTextBox();
      this.MSRef6ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSRef6ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.FillByMSRef6ToolStripButton = new System.Windows.Forms.ToolStripButton();
      this.FillByMSRef7ToolStrip = new System.Windows.Forms.ToolStrip();
      this.MSBranchToolStripLabel8 = new System.Windows.Forms.ToolStripLabel();
      this.MSBranchToolStripTextBox8 = new System.Windows.Forms.ToolStripTextBox();
      this.MSVoucherNameToolStripLabel8 = new System.Windows.Forms.ToolStripLabel();
      this.MSVoucherNameToolStripTextBox8 = new System.Windows.Forms.ToolStripTextBox();
      this.MSRef7ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSRef7ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.FillByMSRef7ToolStripButton = new System.Windows.Forms.ToolStripButton();
      this.FillByMSRef8ToolStrip = new System.Windows.Forms.ToolStrip();
      this.MSBranchToolStripLabel9 = new System.Windows.Forms.ToolStripLabel();
      this.MSBranchToolStripTextBox9 = new System.Windows.Forms.ToolStripTextBox();
      this.MSVoucherNameToolStripLabel9 = new System.Windows.Forms.ToolStripLabel();
      this.MSVoucherNameToolStripTextBox9 = new System.Windows.Forms.ToolStripTextBox();
      this.MSRef8ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSRef8ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.FillByMSRef8ToolStripButton = new System.Windows.Forms.ToolStripButton();
      this.FillByMSRef9ToolStrip = new System.Windows.Forms.ToolStrip();
      this.MSBranchToolStripLabel10 = new System.Windows.Forms.ToolStripLabel();
      this.MSBranchToolStripTextBox10 = new System.Windows.Forms.ToolStripTextBox();
      this.MSVoucherNameToolStripLabel10 = new System.Windows.Forms.ToolStripLabel();
      this.MSVoucherNameToolStripTextBox10 = new System.Windows.Forms.ToolStripTextBox();
      this.MSRef9ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSRef9ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.FillByMSRef9ToolStripButton = new System.Windows.Forms.ToolStripButton();
      this.FillByMSRef10ToolStrip = new System.Windows.Forms.ToolStrip();
      this.MSBranchToolStripLabel11 = new System.Windows.Forms.ToolStripLabel();
      this.MSBranchToolStripTextBox11 = new System.Windows.Forms.ToolStripTextBox();
      this.MSVoucherNameToolStripLabel11 = new System.Windows.Forms.ToolStripLabel();
      this.MSVoucherNameToolStripTextBox11 = new System.Windows.Forms.ToolStripTextBox();
      this.MSRef10ToolStripLabel = new System.Windows.Forms.ToolStripLabel();
      this.MSRef10ToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
      this.FillByMSRef10ToolStripButton = new System.Windows.Forms.ToolStripButton();
      this.Button4 = new System.Windows.Forms.Button();
      this.MoveLbl = new System.Windows.Forms.Label();
      this.RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
      this.ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
      this.OpenBtn = new System.Windows.Forms.Button();
      ((System.ComponentModel.ISupportInitialize)(this.TransactionSingleTBLBindingNavigator)).BeginInit();
      this.TransactionSingleTBLBindingNavigator.SuspendLayout();
      ((System.ComponentModel.ISupportInitialize)(this.TransactionSingleTBLBindingSource)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.TransactionSingleTBLDataGridView)).BeginInit();
      this.FillByMSVoucherNameMSBranchToolStrip.SuspendLayout();
      this.TabControl1.SuspendLayout();
      this.TabPage1.SuspendLayout();
      this.TabPage2.SuspendLayout();
      this.TabPage3.SuspendLayout();
      ((System.ComponentModel.ISupportInitialize)(this.VCRefHeadDataGridView)).BeginInit();
      ((System.ComponentModel.ISupportInitialize)(this.VCRefHeadBindingSource)).BeginInit();
      this.FillByRefToolStrip.SuspendLayout();
      this.FillByMSReferenceToolStrip.SuspendLayout();
      this.FillByMSReferenceBVRToolStrip.SuspendLayout();
      this.FillByMSRef1ToolStrip.SuspendLayout();
      this.FillByMSRef2ToolStrip.SuspendLayout();
      this.FillByMSRef3ToolStrip.SuspendLayout();
      this.FillByMSRef4ToolStrip.SuspendLayout();
      this.FillByMSRef5ToolStrip.SuspendLayout();
      this.FillByMSRef6ToolStrip.SuspendLayout();
      this.FillByMSRef7ToolStrip.SuspendLayout();
      this.FillByMSRef8ToolStrip.SuspendLayout();
      this.FillByMSRef9ToolStrip.SuspendLayout();
      this.FillByMSRef10ToolStrip.SuspendLayout();
      this.SuspendLayout();
      // 
      // TransactionSingleTBLBindingNavigator
      // 
      this.TransactionSingleTBLBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
      this.TransactionSingleTBLBindingNavigator.BindingSource = this.TransactionSingleTBLBindingSource;
      this.TransactionSingleTBLBindingNavigator.CountItem = this.BindingNavigatorCountItem;
      this.TransactionSingleTBLBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
      this.TransactionSingleTBLBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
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
            this.TransactionSingleTBLBindingNavigatorSaveItem});
      this.TransactionSingleTBLBindingNavigator.Location = new System.Drawing.Point(0, 0);
      this.TransactionSingleTBLBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
      this.TransactionSingleTBLBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
      this.TransactionSingleTBLBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
      this.TransactionSingleTBLBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
      this.TransactionSingleTBLBindingNavigator.Name = "TransactionSingleTBLBindingNavigator";
      this.TransactionSingleTBLBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
      this.TransactionSingleTBLBindingNavigator.Size = new System.Drawing.Size(909, 25);
      this.TransactionSingleTBLBindingNavigator.TabIndex = 0;
      this.TransactionSingleTBLBindingNavigator.Text = "BindingNavigator1";
      this.TransactionSingleTBLBindingNavigator.Visible = false;
      // 
      // BindingNavigatorAddNewItem
      // 
      this.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
      this.BindingNavigatorAddNewItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorAddNewItem.Image")));
      this.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
      this.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
      this.BindingNavigatorAddNewItem.Size = new System.Drawing.Size(23, 22);
      this.BindingNavigatorAddNewItem.Text = "Add new";
      // 
      // TransactionSingleTBLBindingSource
      // 
      this.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL";
      this.TransactionSingleTBLBindingSource.DataSource = this.DordaFenDBDataSet;
      // 
      // DordaFenDBDataSet
      // 
      this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
      this.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
      // 
      // BindingNavigatorCountItem
      // 
      this.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
      this.BindingNavigatorCountItem.Size = new System.Drawing.Size(35, 22);
      this.BindingNavigatorCountItem.Text = "of {0}";
      this.BindingNavigatorCountItem.ToolTipText = "Total number of items";
      // 
      // BindingNavigatorDeleteItem
      // 
      this.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
      this.BindingNavigatorDeleteItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorDeleteItem.Image")));
      this.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
      this.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
      this.BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 22);
      this.BindingNavigatorDeleteItem.Text = "Delete";
      // 
      // BindingNavigatorMoveFirstItem
      // 
      this.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
      this.BindingNavigatorMoveFirstItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveFirstItem.Image")));
      this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
      this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
      this.BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
      this.BindingNavigatorMoveFirstItem.Text = "Move first";
      // 
      // BindingNavigatorMovePreviousItem
      // 
      this.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
      this.BindingNavigatorMovePreviousItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMovePreviousItem.Image")));
      this.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
      this.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
      this.BindingNavigatorMovePreviousItem.Size = new System.Drawing.Size(23, 22);
      this.BindingNavigatorMovePreviousItem.Text = "Move previous";
      // 
      // BindingNavigatorSeparator
      // 
      this.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
      this.BindingNavigatorSeparator.Size = new System.Drawing.Size(6, 25);
      // 
      // BindingNavigatorPositionItem
      // 
      this.BindingNavigatorPositionItem.AccessibleName = "Position";
      this.BindingNavigatorPositionItem.AutoSize = false;
      this.BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
      this.BindingNavigatorPositionItem.Size = new System.Drawing.Size(50, 23);
      this.BindingNavigatorPositionItem.Text = "0";
      this.BindingNavigatorPositionItem.ToolTipText = "Current position";
      // 
      // BindingNavigatorSeparator1
      // 
      this.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
      this.BindingNavigatorSeparator1.Size = new System.Drawing.Size(6, 25);
      // 
      // BindingNavigatorMoveNextItem
      // 
      this.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
      this.BindingNavigatorMoveNextItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveNextItem.Image")));
      this.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
      this.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
      this.BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 22);
      this.BindingNavigatorMoveNextItem.Text = "Move next";
      // 
      // BindingNavigatorMoveLastItem
      // 
      this.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
      this.BindingNavigatorMoveLastItem.Image = ((System.Drawing.Image)(resources.GetObject("BindingNavigatorMoveLastItem.Image")));
      this.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
      this.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
      this.BindingNavigatorMoveLastItem.Size = new System.Drawing.Size(23, 22);
      this.BindingNavigatorMoveLastItem.Text = "Move last";
      // 
      // BindingNavigatorSeparator2
      // 
      this.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
      this.BindingNavigatorSeparator2.Size = new System.Drawing.Size(6, 25);
      // 
      // TransactionSingleTBLBindingNavigatorSaveItem
      // 
      this.TransactionSingleTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
      this.TransactionSingleTBLBindingNavigatorSaveItem.Image = ((System.Drawing.Image)(resources.GetObject("TransactionSingleTBLBindingNavigatorSaveItem.Image")));
      this.TransactionSingleTBLBindingNavigatorSaveItem.Name = "TransactionSingleTBLBindingNavigatorSaveItem";
      this.TransactionSingleTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
      this.TransactionSingleTBLBindingNavigatorSaveItem.Text = "Save Data";
      // 
      // TransactionSingleTBLDataGridView
      // 
      this.TransactionSingleTBLDataGridView.AllowUserToAddRows = false;
      this.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = false;
      this.TransactionSingleTBLDataGridView.AutoGenerateColumns = false;
      this.TransactionSingleTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
      this.TransactionSingleTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
      this.TransactionSingleTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
      this.TransactionSingleTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None;
      dataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
      dataGridViewCellStyle1.BackColor = System.Drawing.Color.White;
      dataGridViewCellStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      dataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText;
      dataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight;
      dataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText;
      dataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.True;
      this.TransactionSingleTBLDataGridView.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle1;
      this.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
      this.TransactionSingleTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn118,
            this.DataGridViewTextBoxColumn114,
            this.MSParyt,
            this.DataGridViewTextBoxColumn117,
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
            this.MSNetTotal});
      this.TransactionSingleTBLDataGridView.DataSource = this.TransactionSingleTBLBindingSource;
      dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
      dataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control;
      dataGridViewCellStyle2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      dataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText;
      dataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise;
      dataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black;
      dataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
      this.TransactionSingleTBLDataGridView.DefaultCellStyle = dataGridViewCellStyle2;
      this.TransactionSingleTBLDataGridView.Location = new System.Drawing.Point(248, 68);
      this.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView";
      this.TransactionSingleTBLDataGridView.ReadOnly = true;
      this.TransactionSingleTBLDataGridView.RowHeadersVisible = false;
      this.TransactionSingleTBLDataGridView.RowHeadersWidth = 51;
      this.TransactionSingleTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
      this.TransactionSingleTBLDataGridView.Size = new System.Drawing.Size(672, 480);
      this.TransactionSingleTBLDataGridView.TabIndex = 378;
      // 
      // DataGridViewTextBoxColumn118
      // 
      this.DataGridViewTextBoxColumn118.DataPropertyName = "MSDate";
      this.DataGridViewTextBoxColumn118.HeaderText = "Date";
      this.DataGridViewTextBoxColumn118.MinimumWidth = 6;
      this.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118";
      this.DataGridViewTextBoxColumn118.ReadOnly = true;
      this.DataGridViewTextBoxColumn118.Width = 90;
      // 
      // DataGridViewTextBoxColumn114
      // 
      this.DataGridViewTextBoxColumn114.DataPropertyName = "MSInvNo";
      this.DataGridViewTextBoxColumn114.HeaderText = "Vc No.";
      this.DataGridViewTextBoxColumn114.MinimumWidth = 6;
      this.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114";
      this.DataGridViewTextBoxColumn114.ReadOnly = true;
      this.DataGridViewTextBoxColumn114.Width = 80;
      // 
      // MSParyt
      // 
      this.MSParyt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
      this.MSParyt.DataPropertyName = "MSParyt";
      this.MSParyt.HeaderText = "Party";
      this.MSParyt.Name = "MSParyt";
      this.MSParyt.ReadOnly = true;
      // 
      // DataGridViewTextBoxColumn117
      // 
      this.DataGridViewTextBoxColumn117.DataPropertyName = "MSReference";
      this.DataGridViewTextBoxColumn117.HeaderText = "Reference";
      this.DataGridViewTextBoxColumn117.MinimumWidth = 6;
      this.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117";
      this.DataGridViewTextBoxColumn117.ReadOnly = true;
      // 
      // MSRef1
      // 
      this.MSRef1.DataPropertyName = "MSRef1";
      this.MSRef1.HeaderText = "MSRef1";
      this.MSRef1.Name = "MSRef1";
      this.MSRef1.ReadOnly = true;
      this.MSRef1.Visible = false;
      // 
      // MSRef2
      // 
      this.MSRef2.DataPropertyName = "MSRef2";
      this.MSRef2.HeaderText = "MSRef2";
      this.MSRef2.Name = "MSRef2";
      this.MSRef2.ReadOnly = true;
      this.MSRef2.Visible = false;
      // 
      // MSRef3
      // 
      this.MSRef3.DataPropertyName = "MSRef3";
      this.MSRef3.HeaderText = "MSRef3";
      this.MSRef3.Name = "MSRef3";
      this.MSRef3.ReadOnly = true;
      this.MSRef3.Visible = false;
      // 
      // MSRef4
      // 
      this.MSRef4.DataPropertyName = "MSRef4";
      this.MSRef4.HeaderText = "MSRef4";
      this.MSRef4.Name = "MSRef4";
      this.MSRef4.ReadOnly = true;
      this.MSRef4.Visible = false;
      // 
      // MSRef5
      // 
      this.MSRef5.DataPropertyName = "MSRef5";
      this.MSRef5.HeaderText = "MSRef5";
      this.MSRef5.Name = "MSRef5";
      this.MSRef5.ReadOnly = true;
      this.MSRef5.Visible = false;
      // 
      // MSRef6
      // 
      this.MSRef6.DataPropertyName = "MSRef6";
      this.MSRef6.HeaderText = "MSRef6";
      this.MSRef6.Name = "MSRef6";
      this.MSRef6.ReadOnly = true;
      this.MSRef6.Visible = false;
      // 
      // MSRef7
      // 
      this.MSRef7.DataPropertyName = "MSRef7";
      this.MSRef7.HeaderText = "MSRef7";
      this.MSRef7.Name = "MSRef7";
      this.MSRef7.ReadOnly = true;
      this.MSRef7.Visible = false;
      // 
      // MSRef8
      // 
      this.MSRef8.DataPropertyName = "MSRef8";
      this.MSRef8.HeaderText = "MSRef8";
      this.MSRef8.Name = "MSRef8";
      this.MSRef8.ReadOnly = true;
      this.MSRef8.Visible = false;
      // 
      // MSRef9
      // 
      this.MSRef9.DataPropertyName = "MSRef9";
      this.MSRef9.HeaderText = "MSRef9";
      this.MSRef9.Name = "MSRef9";
      this.MSRef9.ReadOnly = true;
      this.MSRef9.Visible = false;
      // 
      // MSRef10
      // 
      this.MSRef10.DataPropertyName = "MSRef10";
      this.MSRef10.HeaderText = "MSRef10";
      this.MSRef10.Name = "MSRef10";
      this.MSRef10.ReadOnly = true;
      this.MSRef10.Visible = false;
      // 
      // MSNetTotal
      // 
      this.MSNetTotal.DataPropertyName = "MSNetTotal";
      dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
      dataGridViewCellStyle3.Format = "N3";
      dataGridViewCellStyle3.NullValue = null;
      this.MSNetTotal.DefaultCellStyle = dataGridViewCellStyle3;
      this.MSNetTotal.HeaderText = "Total";
      this.MSNetTotal.Name = "MSNetTotal";
      this.MSNetTotal.ReadOnly = true;
      // 
      // DateTimePicker1
      // 
      this.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short;
      this.DateTimePicker1.Location = new System.Drawing.Point(1031, 100);
      this.DateTimePicker1.Name = "DateTimePicker1";
      this.DateTimePicker1.Size = new System.Drawing.Size(150, 20);
      this.DateTimePicker1.TabIndex = 379;
      // 
      // DateTimePicker2
      // 
      this.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short;
      this.DateTimePicker2.Location = new System.Drawing.Point(1031, 126);
      this.DateTimePicker2.Name = "DateTimePicker2";
      this.DateTimePicker2.Size = new System.Drawing.Size(150, 20);
      this.DateTimePicker2.TabIndex = 380;
      // 
      // FillByMSVoucherNameMSBranchToolStrip
      // 
      this.FillByMSVoucherNameMSBranchToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MSVoucherNameToolStripLabel,
            this.MSVoucherNameToolStripTextBox,
            this.MSBranchToolStripLabel,
            this.MSBranchToolStripTextBox,
            this.MSDateToolStripLabel,
            this.MSDateToolStripTextBox,
            this.MSDate2ToolStripLabel,
            this.MSDate2ToolStripTextBox,
            this.FillByMSVoucherNameMSBranchToolStripButton});
      this.FillByMSVoucherNameMSBranchToolStrip.Location = new System.Drawing.Point(0, 0);
      this.FillByMSVoucherNameMSBranchToolStrip.Name = "FillByMSVoucherNameMSBranchToolStrip";
      this.FillByMSVoucherNameMSBranchToolStrip.Size = new System.Drawing.Size(909, 25);
      this.FillByMSVoucherNameMSBranchToolStrip.TabIndex = 381;
      this.FillByMSVoucherNameMSBranchToolStrip.Text = "FillByMSVoucherNameMSBranchToolStrip";
      this.FillByMSVoucherNameMSBranchToolStrip.Visible = false;
      // 
      // MSVoucherNameToolStripLabel
      // 
      this.MSVoucherNameToolStripLabel.Name = "MSVoucherNameToolStripLabel";
      this.MSVoucherNameToolStripLabel.Size = new System.Drawing.Size(102, 22);
      this.MSVoucherNameToolStripLabel.Text = "MSVoucherName:";
      // 
      // MSVoucherNameToolStripTextBox
      // 
      this.MSVoucherNameToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSVoucherNameToolStripTextBox.Name = "MSVoucherNameToolStripTextBox";
      this.MSVoucherNameToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // MSBranchToolStripLabel
      // 
      this.MSBranchToolStripLabel.Name = "MSBranchToolStripLabel";
      this.MSBranchToolStripLabel.Size = new System.Drawing.Size(64, 22);
      this.MSBranchToolStripLabel.Text = "MSBranch:";
      // 
      // MSBranchToolStripTextBox
      // 
      this.MSBranchToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSBranchToolStripTextBox.Name = "MSBranchToolStripTextBox";
      this.MSBranchToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // MSDateToolStripLabel
      // 
      this.MSDateToolStripLabel.Name = "MSDateToolStripLabel";
      this.MSDateToolStripLabel.Size = new System.Drawing.Size(51, 22);
      this.MSDateToolStripLabel.Text = "MSDate:";
      // 
      // MSDateToolStripTextBox
      // 
      this.MSDateToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSDateToolStripTextBox.Name = "MSDateToolStripTextBox";
      this.MSDateToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // MSDate2ToolStripLabel
      // 
      this.MSDate2ToolStripLabel.Name = "MSDate2ToolStripLabel";
      this.MSDate2ToolStripLabel.Size = new System.Drawing.Size(57, 22);
      this.MSDate2ToolStripLabel.Text = "MSDate2:";
      // 
      // MSDate2ToolStripTextBox
      // 
      this.MSDate2ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSDate2ToolStripTextBox.Name = "MSDate2ToolStripTextBox";
      this.MSDate2ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // FillByMSVoucherNameMSBranchToolStripButton
      // 
      this.FillByMSVoucherNameMSBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
      this.FillByMSVoucherNameMSBranchToolStripButton.Name = "FillByMSVoucherNameMSBranchToolStripButton";
      this.FillByMSVoucherNameMSBranchToolStripButton.Size = new System.Drawing.Size(185, 22);
      this.FillByMSVoucherNameMSBranchToolStripButton.Text = "FillByMSVoucherNameMSBranch";
      // 
      // TabControl1
      // 
      this.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons;
      this.TabControl1.Controls.Add(this.TabPage1);
      this.TabControl1.Controls.Add(this.TabPage2);
      this.TabControl1.Controls.Add(this.TabPage3);
      this.TabControl1.Location = new System.Drawing.Point(7, 43);
      this.TabControl1.Multiline = true;
      this.TabControl1.Name = "TabControl1";
      this.TabControl1.SelectedIndex = 0;
      this.TabControl1.Size = new System.Drawing.Size(230, 568);
      this.TabControl1.TabIndex = 382;
      // 
      // TabPage1
      // 
      this.TabPage1.Controls.Add(this.TodayBBtn);
      this.TabPage1.Controls.Add(this.AllBttn);
      this.TabPage1.Controls.Add(this.year1Btn);
      this.TabPage1.Controls.Add(this.YesterdayBtn);
      this.TabPage1.Controls.Add(this.Btb30Day);
      this.TabPage1.Controls.Add(this.Btn7D);
      this.TabPage1.Location = new System.Drawing.Point(4, 25);
      this.TabPage1.Name = "TabPage1";
      this.TabPage1.Padding = new System.Windows.Forms.Padding(3);
      this.TabPage1.Size = new System.Drawing.Size(222, 539);
      this.TabPage1.TabIndex = 0;
      this.TabPage1.Text = "By Date";
      this.TabPage1.UseVisualStyleBackColor = true;
      // 
      // TodayBBtn
      // 
      this.TodayBBtn.BackColor = System.Drawing.Color.Teal;
      this.TodayBBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.TodayBBtn.FlatAppearance.BorderSize = 0;
      this.TodayBBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.TodayBBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.TodayBBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.TodayBBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.TodayBBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.TodayBBtn.ForeColor = System.Drawing.Color.White;
      this.TodayBBtn.Location = new System.Drawing.Point(6, 6);
      this.TodayBBtn.Name = "TodayBBtn";
      this.TodayBBtn.Size = new System.Drawing.Size(210, 40);
      this.TodayBBtn.TabIndex = 678;
      this.TodayBBtn.Text = "Today";
      this.TodayBBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
      this.TodayBBtn.UseVisualStyleBackColor = false;
      // 
      // AllBttn
      // 
      this.AllBttn.BackColor = System.Drawing.Color.Teal;
      this.AllBttn.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.AllBttn.FlatAppearance.BorderSize = 0;
      this.AllBttn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.AllBttn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.AllBttn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.AllBttn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.AllBttn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.AllBttn.ForeColor = System.Drawing.Color.White;
      this.AllBttn.Location = new System.Drawing.Point(6, 211);
      this.AllBttn.Name = "AllBttn";
      this.AllBttn.Size = new System.Drawing.Size(210, 40);
      this.AllBttn.TabIndex = 675;
      this.AllBttn.Text = "All";
      this.AllBttn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
      this.AllBttn.UseVisualStyleBackColor = false;
      // 
      // year1Btn
      // 
      this.year1Btn.BackColor = System.Drawing.Color.Teal;
      this.year1Btn.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.year1Btn.FlatAppearance.BorderSize = 0;
      this.year1Btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.year1Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.year1Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.year1Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.year1Btn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.year1Btn.ForeColor = System.Drawing.Color.White;
      this.year1Btn.Location = new System.Drawing.Point(6, 170);
      this.year1Btn.Name = "year1Btn";
      this.year1Btn.Size = new System.Drawing.Size(210, 40);
      this.year1Btn.TabIndex = 674;
      this.year1Btn.Text = "1 Year";
      this.year1Btn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
      this.year1Btn.UseVisualStyleBackColor = false;
      // 
      // YesterdayBtn
      // 
      this.YesterdayBtn.BackColor = System.Drawing.Color.Teal;
      this.YesterdayBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.YesterdayBtn.FlatAppearance.BorderSize = 0;
      this.YesterdayBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.YesterdayBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.YesterdayBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.YesterdayBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.YesterdayBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.YesterdayBtn.ForeColor = System.Drawing.Color.White;
      this.YesterdayBtn.Location = new System.Drawing.Point(6, 47);
      this.YesterdayBtn.Name = "YesterdayBtn";
      this.YesterdayBtn.Size = new System.Drawing.Size(210, 40);
      this.YesterdayBtn.TabIndex = 676;
      this.YesterdayBtn.Text = "Yesterday";
      this.YesterdayBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
      this.YesterdayBtn.UseVisualStyleBackColor = false;
      // 
      // Btb30Day
      // 
      this.Btb30Day.BackColor = System.Drawing.Color.Teal;
      this.Btb30Day.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.Btb30Day.FlatAppearance.BorderSize = 0;
      this.Btb30Day.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.Btb30Day.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.Btb30Day.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.Btb30Day.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.Btb30Day.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.Btb30Day.ForeColor = System.Drawing.Color.White;
      this.Btb30Day.Location = new System.Drawing.Point(6, 129);
      this.Btb30Day.Name = "Btb30Day";
      this.Btb30Day.Size = new System.Drawing.Size(210, 40);
      this.Btb30Day.TabIndex = 673;
      this.Btb30Day.Text = "30 Days";
      this.Btb30Day.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
      this.Btb30Day.UseVisualStyleBackColor = false;
      // 
      // Btn7D
      // 
      this.Btn7D.BackColor = System.Drawing.Color.Teal;
      this.Btn7D.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.Btn7D.FlatAppearance.BorderSize = 0;
      this.Btn7D.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.Btn7D.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.Btn7D.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.Btn7D.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.Btn7D.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.Btn7D.ForeColor = System.Drawing.Color.White;
      this.Btn7D.Location = new System.Drawing.Point(6, 88);
      this.Btn7D.Name = "Btn7D";
      this.Btn7D.Size = new System.Drawing.Size(210, 40);
      this.Btn7D.TabIndex = 672;
      this.Btn7D.Text = "7 Days";
      this.Btn7D.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
      this.Btn7D.UseVisualStyleBackColor = false;
      // 
      // TabPage2
      // 
      this.TabPage2.Controls.Add(this.CusRefSearchBTN10);
      this.TabPage2.Controls.Add(this.CusRefSearchTxt10);
      this.TabPage2.Controls.Add(this.CusRefSearchLBL10);
      this.TabPage2.Controls.Add(this.CusRefSearchBTN9);
      this.TabPage2.Controls.Add(this.CusRefSearchTxt9);
      this.TabPage2.Controls.Add(this.CusRefSearchLBL9);
      this.TabPage2.Controls.Add(this.CusRefSearchBTN8);
      this.TabPage2.Controls.Add(this.CusRefSearchTxt8);
      this.TabPage2.Controls.Add(this.CusRefSearchLBL8);
      this.TabPage2.Controls.Add(this.CusRefSearchBTN7);
      this.TabPage2.Controls.Add(this.CusRefSearchTxt7);
      this.TabPage2.Controls.Add(this.CusRefSearchLBL7);
      this.TabPage2.Controls.Add(this.CusRefSearchBTN6);
      this.TabPage2.Controls.Add(this.CusRefSearchTxt6);
      this.TabPage2.Controls.Add(this.CusRefSearchLBL6);
      this.TabPage2.Controls.Add(this.CusRefSearchBTN5);
      this.TabPage2.Controls.Add(this.CusRefSearchTxt5);
      this.TabPage2.Controls.Add(this.CusRefSearchLBL5);
      this.TabPage2.Controls.Add(this.CusRefSearchBTN4);
      this.TabPage2.Controls.Add(this.CusRefSearchTxt4);
      this.TabPage2.Controls.Add(this.CusRefSearchLBL4);
      this.TabPage2.Controls.Add(this.CusRefSearchBTN3);
      this.TabPage2.Controls.Add(this.CusRefSearchTxt3);
      this.TabPage2.Controls.Add(this.CusRefSearchLBL3);
      this.TabPage2.Controls.Add(this.CusRefSearchBTN2);
      this.TabPage2.Controls.Add(this.CusRefSearchTxt2);
      this.TabPage2.Controls.Add(this.CusRefSearchLBL2);
      this.TabPage2.Controls.Add(this.CusRefSearchBTN1);
      this.TabPage2.Controls.Add(this.CusRefSearchTxt1);
      this.TabPage2.Controls.Add(this.CusRefSearchLBL1);
      this.TabPage2.Controls.Add(this.DefReferenceBTN);
      this.TabPage2.Controls.Add(this.DefReferenceTxt);
      this.TabPage2.Controls.Add(this.DefReferenceLBL);
      this.TabPage2.Location = new System.Drawing.Point(4, 25);
      this.TabPage2.Name = "TabPage2";
      this.TabPage2.Padding = new System.Windows.Forms.Padding(3);
      this.TabPage2.Size = new System.Drawing.Size(222, 539);
      this.TabPage2.TabIndex = 1;
      this.TabPage2.Text = "Reference";
      this.TabPage2.UseVisualStyleBackColor = true;
      // 
      // CusRefSearchBTN10
      // 
      this.CusRefSearchBTN10.BackColor = System.Drawing.Color.Teal;
      this.CusRefSearchBTN10.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.CusRefSearchBTN10.FlatAppearance.BorderSize = 0;
      this.CusRefSearchBTN10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.CusRefSearchBTN10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.CusRefSearchBTN10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.CusRefSearchBTN10.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.CusRefSearchBTN10.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchBTN10.ForeColor = System.Drawing.Color.White;
      this.CusRefSearchBTN10.Location = new System.Drawing.Point(154, 498);
      this.CusRefSearchBTN10.Name = "CusRefSearchBTN10";
      this.CusRefSearchBTN10.Size = new System.Drawing.Size(63, 26);
      this.CusRefSearchBTN10.TabIndex = 709;
      this.CusRefSearchBTN10.Text = "Search";
      this.CusRefSearchBTN10.UseVisualStyleBackColor = false;
      // 
      // CusRefSearchTxt10
      // 
      this.CusRefSearchTxt10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
      this.CusRefSearchTxt10.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchTxt10.Location = new System.Drawing.Point(9, 498);
      this.CusRefSearchTxt10.Name = "CusRefSearchTxt10";
      this.CusRefSearchTxt10.Size = new System.Drawing.Size(146, 26);
      this.CusRefSearchTxt10.TabIndex = 708;
      // 
      // CusRefSearchLBL10
      // 
      this.CusRefSearchLBL10.AutoSize = true;
      this.CusRefSearchLBL10.Location = new System.Drawing.Point(7, 485);
      this.CusRefSearchLBL10.Name = "CusRefSearchLBL10";
      this.CusRefSearchLBL10.Size = new System.Drawing.Size(57, 13);
      this.CusRefSearchLBL10.TabIndex = 710;
      this.CusRefSearchLBL10.Text = "Reference";
      // 
      // CusRefSearchBTN9
      // 
      this.CusRefSearchBTN9.BackColor = System.Drawing.Color.Teal;
      this.CusRefSearchBTN9.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.CusRefSearchBTN9.FlatAppearance.BorderSize = 0;
      this.CusRefSearchBTN9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.CusRefSearchBTN9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.CusRefSearchBTN9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.CusRefSearchBTN9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.CusRefSearchBTN9.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchBTN9.ForeColor = System.Drawing.Color.White;
      this.CusRefSearchBTN9.Location = new System.Drawing.Point(153, 450);
      this.CusRefSearchBTN9.Name = "CusRefSearchBTN9";
      this.CusRefSearchBTN9.Size = new System.Drawing.Size(63, 26);
      this.CusRefSearchBTN9.TabIndex = 706;
      this.CusRefSearchBTN9.Text = "Search";
      this.CusRefSearchBTN9.UseVisualStyleBackColor = false;
      // 
      // CusRefSearchTxt9
      // 
      this.CusRefSearchTxt9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
      this.CusRefSearchTxt9.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchTxt9.Location = new System.Drawing.Point(8, 450);
      this.CusRefSearchTxt9.Name = "CusRefSearchTxt9";
      this.CusRefSearchTxt9.Size = new System.Drawing.Size(146, 26);
      this.CusRefSearchTxt9.TabIndex = 705;
      // 
      // CusRefSearchLBL9
      // 
      this.CusRefSearchLBL9.AutoSize = true;
      this.CusRefSearchLBL9.Location = new System.Drawing.Point(6, 437);
      this.CusRefSearchLBL9.Name = "CusRefSearchLBL9";
      this.CusRefSearchLBL9.Size = new System.Drawing.Size(57, 13);
      this.CusRefSearchLBL9.TabIndex = 707;
      this.CusRefSearchLBL9.Text = "Reference";
      // 
      // CusRefSearchBTN8
      // 
      this.CusRefSearchBTN8.BackColor = System.Drawing.Color.Teal;
      this.CusRefSearchBTN8.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.CusRefSearchBTN8.FlatAppearance.BorderSize = 0;
      this.CusRefSearchBTN8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.CusRefSearchBTN8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.CusRefSearchBTN8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.CusRefSearchBTN8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.CusRefSearchBTN8.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchBTN8.ForeColor = System.Drawing.Color.White;
      this.CusRefSearchBTN8.Location = new System.Drawing.Point(154, 404);
      this.CusRefSearchBTN8.Name = "CusRefSearchBTN8";
      this.CusRefSearchBTN8.Size = new System.Drawing.Size(63, 26);
      this.CusRefSearchBTN8.TabIndex = 703;
      this.CusRefSearchBTN8.Text = "Search";
      this.CusRefSearchBTN8.UseVisualStyleBackColor = false;
      // 
      // CusRefSearchTxt8
      // 
      this.CusRefSearchTxt8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
      this.CusRefSearchTxt8.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchTxt8.Location = new System.Drawing.Point(9, 404);
      this.CusRefSearchTxt8.Name = "CusRefSearchTxt8";
      this.CusRefSearchTxt8.Size = new System.Drawing.Size(146, 26);
      this.CusRefSearchTxt8.TabIndex = 702;
      // 
      // CusRefSearchLBL8
      // 
      this.CusRefSearchLBL8.AutoSize = true;
      this.CusRefSearchLBL8.Location = new System.Drawing.Point(7, 391);
      this.CusRefSearchLBL8.Name = "CusRefSearchLBL8";
      this.CusRefSearchLBL8.Size = new System.Drawing.Size(57, 13);
      this.CusRefSearchLBL8.TabIndex = 704;
      this.CusRefSearchLBL8.Text = "Reference";
      // 
      // CusRefSearchBTN7
      // 
      this.CusRefSearchBTN7.BackColor = System.Drawing.Color.Teal;
      this.CusRefSearchBTN7.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.CusRefSearchBTN7.FlatAppearance.BorderSize = 0;
      this.CusRefSearchBTN7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.CusRefSearchBTN7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.CusRefSearchBTN7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.CusRefSearchBTN7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.CusRefSearchBTN7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchBTN7.ForeColor = System.Drawing.Color.White;
      this.CusRefSearchBTN7.Location = new System.Drawing.Point(153, 356);
      this.CusRefSearchBTN7.Name = "CusRefSearchBTN7";
      this.CusRefSearchBTN7.Size = new System.Drawing.Size(63, 26);
      this.CusRefSearchBTN7.TabIndex = 700;
      this.CusRefSearchBTN7.Text = "Search";
      this.CusRefSearchBTN7.UseVisualStyleBackColor = false;
      // 
      // CusRefSearchTxt7
      // 
      this.CusRefSearchTxt7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
      this.CusRefSearchTxt7.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchTxt7.Location = new System.Drawing.Point(8, 356);
      this.CusRefSearchTxt7.Name = "CusRefSearchTxt7";
      this.CusRefSearchTxt7.Size = new System.Drawing.Size(146, 26);
      this.CusRefSearchTxt7.TabIndex = 699;
      // 
      // CusRefSearchLBL7
      // 
      this.CusRefSearchLBL7.AutoSize = true;
      this.CusRefSearchLBL7.Location = new System.Drawing.Point(6, 343);
      this.CusRefSearchLBL7.Name = "CusRefSearchLBL7";
      this.CusRefSearchLBL7.Size = new System.Drawing.Size(57, 13);
      this.CusRefSearchLBL7.TabIndex = 701;
      this.CusRefSearchLBL7.Text = "Reference";
      // 
      // CusRefSearchBTN6
      // 
      this.CusRefSearchBTN6.BackColor = System.Drawing.Color.Teal;
      this.CusRefSearchBTN6.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.CusRefSearchBTN6.FlatAppearance.BorderSize = 0;
      this.CusRefSearchBTN6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.CusRefSearchBTN6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.CusRefSearchBTN6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.CusRefSearchBTN6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.CusRefSearchBTN6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchBTN6.ForeColor = System.Drawing.Color.White;
      this.CusRefSearchBTN6.Location = new System.Drawing.Point(153, 311);
      this.CusRefSearchBTN6.Name = "CusRefSearchBTN6";
      this.CusRefSearchBTN6.Size = new System.Drawing.Size(63, 26);
      this.CusRefSearchBTN6.TabIndex = 697;
      this.CusRefSearchBTN6.Text = "Search";
      this.CusRefSearchBTN6.UseVisualStyleBackColor = false;
      // 
      // CusRefSearchTxt6
      // 
      this.CusRefSearchTxt6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
      this.CusRefSearchTxt6.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchTxt6.Location = new System.Drawing.Point(8, 311);
      this.CusRefSearchTxt6.Name = "CusRefSearchTxt6";
      this.CusRefSearchTxt6.Size = new System.Drawing.Size(146, 26);
      this.CusRefSearchTxt6.TabIndex = 696;
      // 
      // CusRefSearchLBL6
      // 
      this.CusRefSearchLBL6.AutoSize = true;
      this.CusRefSearchLBL6.Location = new System.Drawing.Point(6, 298);
      this.CusRefSearchLBL6.Name = "CusRefSearchLBL6";
      this.CusRefSearchLBL6.Size = new System.Drawing.Size(57, 13);
      this.CusRefSearchLBL6.TabIndex = 698;
      this.CusRefSearchLBL6.Text = "Reference";
      // 
      // CusRefSearchBTN5
      // 
      this.CusRefSearchBTN5.BackColor = System.Drawing.Color.Teal;
      this.CusRefSearchBTN5.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.CusRefSearchBTN5.FlatAppearance.BorderSize = 0;
      this.CusRefSearchBTN5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.CusRefSearchBTN5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.CusRefSearchBTN5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.CusRefSearchBTN5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.CusRefSearchBTN5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchBTN5.ForeColor = System.Drawing.Color.White;
      this.CusRefSearchBTN5.Location = new System.Drawing.Point(153, 262);
      this.CusRefSearchBTN5.Name = "CusRefSearchBTN5";
      this.CusRefSearchBTN5.Size = new System.Drawing.Size(63, 26);
      this.CusRefSearchBTN5.TabIndex = 694;
      this.CusRefSearchBTN5.Text = "Search";
      this.CusRefSearchBTN5.UseVisualStyleBackColor = false;
      // 
      // CusRefSearchTxt5
      // 
      this.CusRefSearchTxt5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
      this.CusRefSearchTxt5.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchTxt5.Location = new System.Drawing.Point(8, 262);
      this.CusRefSearchTxt5.Name = "CusRefSearchTxt5";
      this.CusRefSearchTxt5.Size = new System.Drawing.Size(146, 26);
      this.CusRefSearchTxt5.TabIndex = 693;
      // 
      // CusRefSearchLBL5
      // 
      this.CusRefSearchLBL5.AutoSize = true;
      this.CusRefSearchLBL5.Location = new System.Drawing.Point(6, 249);
      this.CusRefSearchLBL5.Name = "CusRefSearchLBL5";
      this.CusRefSearchLBL5.Size = new System.Drawing.Size(57, 13);
      this.CusRefSearchLBL5.TabIndex = 695;
      this.CusRefSearchLBL5.Text = "Reference";
      // 
      // CusRefSearchBTN4
      // 
      this.CusRefSearchBTN4.BackColor = System.Drawing.Color.Teal;
      this.CusRefSearchBTN4.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.CusRefSearchBTN4.FlatAppearance.BorderSize = 0;
      this.CusRefSearchBTN4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.CusRefSearchBTN4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.CusRefSearchBTN4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.CusRefSearchBTN4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.CusRefSearchBTN4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchBTN4.ForeColor = System.Drawing.Color.White;
      this.CusRefSearchBTN4.Location = new System.Drawing.Point(153, 214);
      this.CusRefSearchBTN4.Name = "CusRefSearchBTN4";
      this.CusRefSearchBTN4.Size = new System.Drawing.Size(63, 26);
      this.CusRefSearchBTN4.TabIndex = 691;
      this.CusRefSearchBTN4.Text = "Search";
      this.CusRefSearchBTN4.UseVisualStyleBackColor = false;
      // 
      // CusRefSearchTxt4
      // 
      this.CusRefSearchTxt4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
      this.CusRefSearchTxt4.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchTxt4.Location = new System.Drawing.Point(8, 214);
      this.CusRefSearchTxt4.Name = "CusRefSearchTxt4";
      this.CusRefSearchTxt4.Size = new System.Drawing.Size(146, 26);
      this.CusRefSearchTxt4.TabIndex = 690;
      // 
      // CusRefSearchLBL4
      // 
      this.CusRefSearchLBL4.AutoSize = true;
      this.CusRefSearchLBL4.Location = new System.Drawing.Point(6, 201);
      this.CusRefSearchLBL4.Name = "CusRefSearchLBL4";
      this.CusRefSearchLBL4.Size = new System.Drawing.Size(57, 13);
      this.CusRefSearchLBL4.TabIndex = 692;
      this.CusRefSearchLBL4.Text = "Reference";
      // 
      // CusRefSearchBTN3
      // 
      this.CusRefSearchBTN3.BackColor = System.Drawing.Color.Teal;
      this.CusRefSearchBTN3.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.CusRefSearchBTN3.FlatAppearance.BorderSize = 0;
      this.CusRefSearchBTN3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.CusRefSearchBTN3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.CusRefSearchBTN3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.CusRefSearchBTN3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.CusRefSearchBTN3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchBTN3.ForeColor = System.Drawing.Color.White;
      this.CusRefSearchBTN3.Location = new System.Drawing.Point(152, 166);
      this.CusRefSearchBTN3.Name = "CusRefSearchBTN3";
      this.CusRefSearchBTN3.Size = new System.Drawing.Size(63, 26);
      this.CusRefSearchBTN3.TabIndex = 688;
      this.CusRefSearchBTN3.Text = "Search";
      this.CusRefSearchBTN3.UseVisualStyleBackColor = false;
      // 
      // CusRefSearchTxt3
      // 
      this.CusRefSearchTxt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
      this.CusRefSearchTxt3.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchTxt3.Location = new System.Drawing.Point(7, 166);
      this.CusRefSearchTxt3.Name = "CusRefSearchTxt3";
      this.CusRefSearchTxt3.Size = new System.Drawing.Size(146, 26);
      this.CusRefSearchTxt3.TabIndex = 687;
      // 
      // CusRefSearchLBL3
      // 
      this.CusRefSearchLBL3.AutoSize = true;
      this.CusRefSearchLBL3.Location = new System.Drawing.Point(5, 153);
      this.CusRefSearchLBL3.Name = "CusRefSearchLBL3";
      this.CusRefSearchLBL3.Size = new System.Drawing.Size(57, 13);
      this.CusRefSearchLBL3.TabIndex = 689;
      this.CusRefSearchLBL3.Text = "Reference";
      // 
      // CusRefSearchBTN2
      // 
      this.CusRefSearchBTN2.BackColor = System.Drawing.Color.Teal;
      this.CusRefSearchBTN2.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.CusRefSearchBTN2.FlatAppearance.BorderSize = 0;
      this.CusRefSearchBTN2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.CusRefSearchBTN2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.CusRefSearchBTN2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.CusRefSearchBTN2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.CusRefSearchBTN2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchBTN2.ForeColor = System.Drawing.Color.White;
      this.CusRefSearchBTN2.Location = new System.Drawing.Point(152, 121);
      this.CusRefSearchBTN2.Name = "CusRefSearchBTN2";
      this.CusRefSearchBTN2.Size = new System.Drawing.Size(63, 26);
      this.CusRefSearchBTN2.TabIndex = 685;
      this.CusRefSearchBTN2.Text = "Search";
      this.CusRefSearchBTN2.UseVisualStyleBackColor = false;
      // 
      // CusRefSearchTxt2
      // 
      this.CusRefSearchTxt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
      this.CusRefSearchTxt2.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchTxt2.Location = new System.Drawing.Point(7, 121);
      this.CusRefSearchTxt2.Name = "CusRefSearchTxt2";
      this.CusRefSearchTxt2.Size = new System.Drawing.Size(146, 26);
      this.CusRefSearchTxt2.TabIndex = 684;
      // 
      // CusRefSearchLBL2
      // 
      this.CusRefSearchLBL2.AutoSize = true;
      this.CusRefSearchLBL2.Location = new System.Drawing.Point(5, 108);
      this.CusRefSearchLBL2.Name = "CusRefSearchLBL2";
      this.CusRefSearchLBL2.Size = new System.Drawing.Size(57, 13);
      this.CusRefSearchLBL2.TabIndex = 686;
      this.CusRefSearchLBL2.Text = "Reference";
      // 
      // CusRefSearchBTN1
      // 
      this.CusRefSearchBTN1.BackColor = System.Drawing.Color.Teal;
      this.CusRefSearchBTN1.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.CusRefSearchBTN1.FlatAppearance.BorderSize = 0;
      this.CusRefSearchBTN1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.CusRefSearchBTN1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.CusRefSearchBTN1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.CusRefSearchBTN1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.CusRefSearchBTN1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchBTN1.ForeColor = System.Drawing.Color.White;
      this.CusRefSearchBTN1.Location = new System.Drawing.Point(152, 72);
      this.CusRefSearchBTN1.Name = "CusRefSearchBTN1";
      this.CusRefSearchBTN1.Size = new System.Drawing.Size(63, 26);
      this.CusRefSearchBTN1.TabIndex = 682;
      this.CusRefSearchBTN1.Text = "Search";
      this.CusRefSearchBTN1.UseVisualStyleBackColor = false;
      // 
      // CusRefSearchTxt1
      // 
      this.CusRefSearchTxt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
      this.CusRefSearchTxt1.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.CusRefSearchTxt1.Location = new System.Drawing.Point(7, 72);
      this.CusRefSearchTxt1.Name = "CusRefSearchTxt1";
      this.CusRefSearchTxt1.Size = new System.Drawing.Size(146, 26);
      this.CusRefSearchTxt1.TabIndex = 681;
      // 
      // CusRefSearchLBL1
      // 
      this.CusRefSearchLBL1.AutoSize = true;
      this.CusRefSearchLBL1.Location = new System.Drawing.Point(5, 59);
      this.CusRefSearchLBL1.Name = "CusRefSearchLBL1";
      this.CusRefSearchLBL1.Size = new System.Drawing.Size(57, 13);
      this.CusRefSearchLBL1.TabIndex = 683;
      this.CusRefSearchLBL1.Text = "Reference";
      // 
      // DefReferenceBTN
      // 
      this.DefReferenceBTN.BackColor = System.Drawing.Color.Teal;
      this.DefReferenceBTN.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.DefReferenceBTN.FlatAppearance.BorderSize = 0;
      this.DefReferenceBTN.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.DefReferenceBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.DefReferenceBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.DefReferenceBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.DefReferenceBTN.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.DefReferenceBTN.ForeColor = System.Drawing.Color.White;
      this.DefReferenceBTN.Location = new System.Drawing.Point(153, 25);
      this.DefReferenceBTN.Name = "DefReferenceBTN";
      this.DefReferenceBTN.Size = new System.Drawing.Size(63, 26);
      this.DefReferenceBTN.TabIndex = 679;
      this.DefReferenceBTN.Text = "Search";
      this.DefReferenceBTN.UseVisualStyleBackColor = false;
      // 
      // DefReferenceTxt
      // 
      this.DefReferenceTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
      this.DefReferenceTxt.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.DefReferenceTxt.Location = new System.Drawing.Point(8, 25);
      this.DefReferenceTxt.Name = "DefReferenceTxt";
      this.DefReferenceTxt.Size = new System.Drawing.Size(146, 26);
      this.DefReferenceTxt.TabIndex = 0;
      // 
      // DefReferenceLBL
      // 
      this.DefReferenceLBL.AutoSize = true;
      this.DefReferenceLBL.Location = new System.Drawing.Point(6, 12);
      this.DefReferenceLBL.Name = "DefReferenceLBL";
      this.DefReferenceLBL.Size = new System.Drawing.Size(57, 13);
      this.DefReferenceLBL.TabIndex = 680;
      this.DefReferenceLBL.Text = "Reference";
      // 
      // TabPage3
      // 
      this.TabPage3.Controls.Add(this.Label1);
      this.TabPage3.Location = new System.Drawing.Point(4, 25);
      this.TabPage3.Name = "TabPage3";
      this.TabPage3.Padding = new System.Windows.Forms.Padding(3);
      this.TabPage3.Size = new System.Drawing.Size(222, 539);
      this.TabPage3.TabIndex = 2;
      this.TabPage3.Text = "IMEI/S.No";
      this.TabPage3.UseVisualStyleBackColor = true;
      // 
      // Label1
      // 
      this.Label1.BackColor = System.Drawing.SystemColors.Control;
      this.Label1.Dock = System.Windows.Forms.DockStyle.Fill;
      this.Label1.ForeColor = System.Drawing.Color.Black;
      this.Label1.Location = new System.Drawing.Point(3, 3);
      this.Label1.Name = "Label1";
      this.Label1.Size = new System.Drawing.Size(216, 533);
      this.Label1.TabIndex = 0;
      this.Label1.Text = "Coming Soon";
      this.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
      // 
      // TodayPic
      // 
      this.TodayPic.Format = System.Windows.Forms.DateTimePickerFormat.Short;
      this.TodayPic.Location = new System.Drawing.Point(1031, 152);
      this.TodayPic.Name = "TodayPic";
      this.TodayPic.Size = new System.Drawing.Size(150, 20);
      this.TodayPic.TabIndex = 383;
      // 
      // VCRefHeadDataGridView
      // 
      this.VCRefHeadDataGridView.AllowUserToAddRows = false;
      this.VCRefHeadDataGridView.AllowUserToDeleteRows = false;
      this.VCRefHeadDataGridView.AutoGenerateColumns = false;
      this.VCRefHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
      this.VCRefHeadDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.VRID,
            this.DataGridViewTextBoxColumn2,
            this.DataGridViewTextBoxColumn3,
            this.DataGridViewTextBoxColumn4,
            this.DataGridViewTextBoxColumn5,
            this.DataGridViewTextBoxColumn6,
            this.DataGridViewTextBoxColumn7,
            this.DataGridViewTextBoxColumn8,
            this.DataGridViewTextBoxColumn9,
            this.DataGridViewTextBoxColumn10,
            this.DataGridViewTextBoxColumn11,
            this.DataGridViewTextBoxColumn12});
      this.VCRefHeadDataGridView.DataSource = this.VCRefHeadBindingSource;
      this.VCRefHeadDataGridView.Location = new System.Drawing.Point(1031, 235);
      this.VCRefHeadDataGridView.Name = "VCRefHeadDataGridView";
      this.VCRefHeadDataGridView.ReadOnly = true;
      this.VCRefHeadDataGridView.Size = new System.Drawing.Size(197, 220);
      this.VCRefHeadDataGridView.TabIndex = 383;
      // 
      // VRID
      // 
      this.VRID.DataPropertyName = "VRID";
      this.VRID.HeaderText = "VRID";
      this.VRID.Name = "VRID";
      this.VRID.ReadOnly = true;
      // 
      // DataGridViewTextBoxColumn2
      // 
      this.DataGridViewTextBoxColumn2.DataPropertyName = "HRef1";
      this.DataGridViewTextBoxColumn2.HeaderText = "HRef1";
      this.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
      this.DataGridViewTextBoxColumn2.ReadOnly = true;
      // 
      // DataGridViewTextBoxColumn3
      // 
      this.DataGridViewTextBoxColumn3.DataPropertyName = "HRef2";
      this.DataGridViewTextBoxColumn3.HeaderText = "HRef2";
      this.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
      this.DataGridViewTextBoxColumn3.ReadOnly = true;
      // 
      // DataGridViewTextBoxColumn4
      // 
      this.DataGridViewTextBoxColumn4.DataPropertyName = "HRef3";
      this.DataGridViewTextBoxColumn4.HeaderText = "HRef3";
      this.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
      this.DataGridViewTextBoxColumn4.ReadOnly = true;
      // 
      // DataGridViewTextBoxColumn5
      // 
      this.DataGridViewTextBoxColumn5.DataPropertyName = "HRef4";
      this.DataGridViewTextBoxColumn5.HeaderText = "HRef4";
      this.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
      this.DataGridViewTextBoxColumn5.ReadOnly = true;
      // 
      // DataGridViewTextBoxColumn6
      // 
      this.DataGridViewTextBoxColumn6.DataPropertyName = "HRef5";
      this.DataGridViewTextBoxColumn6.HeaderText = "HRef5";
      this.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
      this.DataGridViewTextBoxColumn6.ReadOnly = true;
      // 
      // DataGridViewTextBoxColumn7
      // 
      this.DataGridViewTextBoxColumn7.DataPropertyName = "HRef6";
      this.DataGridViewTextBoxColumn7.HeaderText = "HRef6";
      this.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
      this.DataGridViewTextBoxColumn7.ReadOnly = true;
      // 
      // DataGridViewTextBoxColumn8
      // 
      this.DataGridViewTextBoxColumn8.DataPropertyName = "HRef7";
      this.DataGridViewTextBoxColumn8.HeaderText = "HRef7";
      this.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
      this.DataGridViewTextBoxColumn8.ReadOnly = true;
      // 
      // DataGridViewTextBoxColumn9
      // 
      this.DataGridViewTextBoxColumn9.DataPropertyName = "HRef8";
      this.DataGridViewTextBoxColumn9.HeaderText = "HRef8";
      this.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
      this.DataGridViewTextBoxColumn9.ReadOnly = true;
      // 
      // DataGridViewTextBoxColumn10
      // 
      this.DataGridViewTextBoxColumn10.DataPropertyName = "HRef9";
      this.DataGridViewTextBoxColumn10.HeaderText = "HRef9";
      this.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
      this.DataGridViewTextBoxColumn10.ReadOnly = true;
      // 
      // DataGridViewTextBoxColumn11
      // 
      this.DataGridViewTextBoxColumn11.DataPropertyName = "HRef10";
      this.DataGridViewTextBoxColumn11.HeaderText = "HRef10";
      this.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
      this.DataGridViewTextBoxColumn11.ReadOnly = true;
      // 
      // DataGridViewTextBoxColumn12
      // 
      this.DataGridViewTextBoxColumn12.DataPropertyName = "RefVoucher";
      this.DataGridViewTextBoxColumn12.HeaderText = "RefVoucher";
      this.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
      this.DataGridViewTextBoxColumn12.ReadOnly = true;
      // 
      // VCRefHeadBindingSource
      // 
      this.VCRefHeadBindingSource.DataMember = "VCRefHead";
      this.VCRefHeadBindingSource.DataSource = this.DordaFenDBDataSet;
      // 
      // FillByRefToolStrip
      // 
      this.FillByRefToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.RefVoucherToolStripLabel,
            this.RefVoucherToolStripTextBox,
            this.FillByRefToolStripButton});
      this.FillByRefToolStrip.Location = new System.Drawing.Point(0, 0);
      this.FillByRefToolStrip.Name = "FillByRefToolStrip";
      this.FillByRefToolStrip.Size = new System.Drawing.Size(1255, 25);
      this.FillByRefToolStrip.TabIndex = 384;
      this.FillByRefToolStrip.Text = "FillByRefToolStrip";
      this.FillByRefToolStrip.Visible = false;
      // 
      // RefVoucherToolStripLabel
      // 
      this.RefVoucherToolStripLabel.Name = "RefVoucherToolStripLabel";
      this.RefVoucherToolStripLabel.Size = new System.Drawing.Size(70, 22);
      this.RefVoucherToolStripLabel.Text = "RefVoucher:";
      // 
      // RefVoucherToolStripTextBox
      // 
      this.RefVoucherToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.RefVoucherToolStripTextBox.Name = "RefVoucherToolStripTextBox";
      this.RefVoucherToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // FillByRefToolStripButton
      // 
      this.FillByRefToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
      this.FillByRefToolStripButton.Name = "FillByRefToolStripButton";
      this.FillByRefToolStripButton.Size = new System.Drawing.Size(56, 22);
      this.FillByRefToolStripButton.Text = "FillByRef";
      // 
      // FillByMSReferenceToolStrip
      // 
      this.FillByMSReferenceToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MSReferenceToolStripLabel,
            this.MSReferenceToolStripTextBox,
            this.FillByMSReferenceToolStripButton});
      this.FillByMSReferenceToolStrip.Location = new System.Drawing.Point(0, 0);
      this.FillByMSReferenceToolStrip.Name = "FillByMSReferenceToolStrip";
      this.FillByMSReferenceToolStrip.Size = new System.Drawing.Size(1255, 25);
      this.FillByMSReferenceToolStrip.TabIndex = 385;
      this.FillByMSReferenceToolStrip.Text = "FillByMSReferenceToolStrip";
      this.FillByMSReferenceToolStrip.Visible = false;
      // 
      // MSReferenceToolStripLabel
      // 
      this.MSReferenceToolStripLabel.Name = "MSReferenceToolStripLabel";
      this.MSReferenceToolStripLabel.Size = new System.Drawing.Size(79, 22);
      this.MSReferenceToolStripLabel.Text = "MSReference:";
      // 
      // MSReferenceToolStripTextBox
      // 
      this.MSReferenceToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSReferenceToolStripTextBox.Name = "MSReferenceToolStripTextBox";
      this.MSReferenceToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // FillByMSReferenceToolStripButton
      // 
      this.FillByMSReferenceToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
      this.FillByMSReferenceToolStripButton.Name = "FillByMSReferenceToolStripButton";
      this.FillByMSReferenceToolStripButton.Size = new System.Drawing.Size(108, 22);
      this.FillByMSReferenceToolStripButton.Text = "FillByMSReference";
      // 
      // FillByMSReferenceBVRToolStrip
      // 
      this.FillByMSReferenceBVRToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MSBranchToolStripLabel1,
            this.MSBranchToolStripTextBox1,
            this.MSVoucherNameToolStripLabel1,
            this.MSVoucherNameToolStripTextBox1,
            this.MSReferenceToolStripLabel1,
            this.MSReferenceToolStripTextBox1,
            this.FillByMSReferenceBVRToolStripButton});
      this.FillByMSReferenceBVRToolStrip.Location = new System.Drawing.Point(0, 0);
      this.FillByMSReferenceBVRToolStrip.Name = "FillByMSReferenceBVRToolStrip";
      this.FillByMSReferenceBVRToolStrip.Size = new System.Drawing.Size(1255, 25);
      this.FillByMSReferenceBVRToolStrip.TabIndex = 386;
      this.FillByMSReferenceBVRToolStrip.Text = "FillByMSReferenceBVRToolStrip";
      this.FillByMSReferenceBVRToolStrip.Visible = false;
      // 
      // MSBranchToolStripLabel1
      // 
      this.MSBranchToolStripLabel1.Name = "MSBranchToolStripLabel1";
      this.MSBranchToolStripLabel1.Size = new System.Drawing.Size(64, 22);
      this.MSBranchToolStripLabel1.Text = "MSBranch:";
      // 
      // MSBranchToolStripTextBox1
      // 
      this.MSBranchToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSBranchToolStripTextBox1.Name = "MSBranchToolStripTextBox1";
      this.MSBranchToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
      // 
      // MSVoucherNameToolStripLabel1
      // 
      this.MSVoucherNameToolStripLabel1.Name = "MSVoucherNameToolStripLabel1";
      this.MSVoucherNameToolStripLabel1.Size = new System.Drawing.Size(102, 22);
      this.MSVoucherNameToolStripLabel1.Text = "MSVoucherName:";
      // 
      // MSVoucherNameToolStripTextBox1
      // 
      this.MSVoucherNameToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSVoucherNameToolStripTextBox1.Name = "MSVoucherNameToolStripTextBox1";
      this.MSVoucherNameToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
      // 
      // MSReferenceToolStripLabel1
      // 
      this.MSReferenceToolStripLabel1.Name = "MSReferenceToolStripLabel1";
      this.MSReferenceToolStripLabel1.Size = new System.Drawing.Size(79, 22);
      this.MSReferenceToolStripLabel1.Text = "MSReference:";
      // 
      // MSReferenceToolStripTextBox1
      // 
      this.MSReferenceToolStripTextBox1.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSReferenceToolStripTextBox1.Name = "MSReferenceToolStripTextBox1";
      this.MSReferenceToolStripTextBox1.Size = new System.Drawing.Size(100, 25);
      // 
      // FillByMSReferenceBVRToolStripButton
      // 
      this.FillByMSReferenceBVRToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
      this.FillByMSReferenceBVRToolStripButton.Name = "FillByMSReferenceBVRToolStripButton";
      this.FillByMSReferenceBVRToolStripButton.Size = new System.Drawing.Size(129, 22);
      this.FillByMSReferenceBVRToolStripButton.Text = "FillByMSReferenceBVR";
      // 
      // TransactionSingleTBLTableAdapter
      // 
      this.TransactionSingleTBLTableAdapter.ClearBeforeFill = true;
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
      this.TableAdapterManager.DBverTBLTableAdapter = null;
      this.TableAdapterManager.ERGTableAdapter = null;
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
      this.TableAdapterManager.PandLAccountTableAdapter = null;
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
      this.TableAdapterManager.SMSSettingsTBLTableAdapter = null;
      this.TableAdapterManager.SMSStoreTBLTableAdapter = null;
      this.TableAdapterManager.SMSTemplateTBLTableAdapter = null;
      this.TableAdapterManager.StateListTBLTableAdapter = null;
      this.TableAdapterManager.StkRptWidthRpTableAdapter = null;
      this.TableAdapterManager.StockLocationHeadTableAdapter = null;
      this.TableAdapterManager.SummarisedTraItmRptTableAdapter = null;
      this.TableAdapterManager.SummariseSingleRptTableAdapter = null;
      this.TableAdapterManager.TaxCategoryHeadTableAdapter = null;
      this.TableAdapterManager.TaxHeadTblTableAdapter = null;
      this.TableAdapterManager.TaxSummaryTBLTableAdapter = null;
      this.TableAdapterManager.TradingAccountTableAdapter = null;
      this.TableAdapterManager.TransactionSingleTBLTableAdapter = this.TransactionSingleTBLTableAdapter;
      this.TableAdapterManager.TransactionsTBLTableAdapter = null;
      this.TableAdapterManager.TransactioRpdWidthTableAdapter = null;
      this.TableAdapterManager.UnitConvertionHeadTableAdapter = null;
      this.TableAdapterManager.UnitTblTableAdapter = null;
      this.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
      this.TableAdapterManager.UserAcc2TableAdapter = null;
      this.TableAdapterManager.UsrPrmissTableAdapter = null;
      this.TableAdapterManager.VCRefHeadTableAdapter = null;
      this.TableAdapterManager.VoucherNamesTBLTableAdapter = null;
      this.TableAdapterManager.VoucherSettingTBLTableAdapter = null;
      this.TableAdapterManager.ZPOSReportTableAdapter = null;
      // 
      // VCRefHeadTableAdapter
      // 
      this.VCRefHeadTableAdapter.ClearBeforeFill = true;
      // 
      // FillByMSRef1ToolStrip
      // 
      this.FillByMSRef1ToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MSBranchToolStripLabel2,
            this.MSBranchToolStripTextBox2,
            this.MSVoucherNameToolStripLabel2,
            this.MSVoucherNameToolStripTextBox2,
            this.MSRef1ToolStripLabel,
            this.MSRef1ToolStripTextBox,
            this.FillByMSRef1ToolStripButton});
      this.FillByMSRef1ToolStrip.Location = new System.Drawing.Point(0, 0);
      this.FillByMSRef1ToolStrip.Name = "FillByMSRef1ToolStrip";
      this.FillByMSRef1ToolStrip.Size = new System.Drawing.Size(1255, 25);
      this.FillByMSRef1ToolStrip.TabIndex = 387;
      this.FillByMSRef1ToolStrip.Text = "FillByMSRef1ToolStrip";
      this.FillByMSRef1ToolStrip.Visible = false;
      // 
      // MSBranchToolStripLabel2
      // 
      this.MSBranchToolStripLabel2.Name = "MSBranchToolStripLabel2";
      this.MSBranchToolStripLabel2.Size = new System.Drawing.Size(64, 22);
      this.MSBranchToolStripLabel2.Text = "MSBranch:";
      // 
      // MSBranchToolStripTextBox2
      // 
      this.MSBranchToolStripTextBox2.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSBranchToolStripTextBox2.Name = "MSBranchToolStripTextBox2";
      this.MSBranchToolStripTextBox2.Size = new System.Drawing.Size(100, 25);
      // 
      // MSVoucherNameToolStripLabel2
      // 
      this.MSVoucherNameToolStripLabel2.Name = "MSVoucherNameToolStripLabel2";
      this.MSVoucherNameToolStripLabel2.Size = new System.Drawing.Size(102, 22);
      this.MSVoucherNameToolStripLabel2.Text = "MSVoucherName:";
      // 
      // MSVoucherNameToolStripTextBox2
      // 
      this.MSVoucherNameToolStripTextBox2.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSVoucherNameToolStripTextBox2.Name = "MSVoucherNameToolStripTextBox2";
      this.MSVoucherNameToolStripTextBox2.Size = new System.Drawing.Size(100, 25);
      // 
      // MSRef1ToolStripLabel
      // 
      this.MSRef1ToolStripLabel.Name = "MSRef1ToolStripLabel";
      this.MSRef1ToolStripLabel.Size = new System.Drawing.Size(50, 22);
      this.MSRef1ToolStripLabel.Text = "MSRef1:";
      // 
      // MSRef1ToolStripTextBox
      // 
      this.MSRef1ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSRef1ToolStripTextBox.Name = "MSRef1ToolStripTextBox";
      this.MSRef1ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // FillByMSRef1ToolStripButton
      // 
      this.FillByMSRef1ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
      this.FillByMSRef1ToolStripButton.Name = "FillByMSRef1ToolStripButton";
      this.FillByMSRef1ToolStripButton.Size = new System.Drawing.Size(79, 22);
      this.FillByMSRef1ToolStripButton.Text = "FillByMSRef1";
      // 
      // FillByMSRef2ToolStrip
      // 
      this.FillByMSRef2ToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MSBranchToolStripLabel3,
            this.MSBranchToolStripTextBox3,
            this.MSVoucherNameToolStripLabel3,
            this.MSVoucherNameToolStripTextBox3,
            this.MSRef2ToolStripLabel,
            this.MSRef2ToolStripTextBox,
            this.FillByMSRef2ToolStripButton});
      this.FillByMSRef2ToolStrip.Location = new System.Drawing.Point(0, 0);
      this.FillByMSRef2ToolStrip.Name = "FillByMSRef2ToolStrip";
      this.FillByMSRef2ToolStrip.Size = new System.Drawing.Size(1255, 25);
      this.FillByMSRef2ToolStrip.TabIndex = 388;
      this.FillByMSRef2ToolStrip.Text = "FillByMSRef2ToolStrip";
      this.FillByMSRef2ToolStrip.Visible = false;
      // 
      // MSBranchToolStripLabel3
      // 
      this.MSBranchToolStripLabel3.Name = "MSBranchToolStripLabel3";
      this.MSBranchToolStripLabel3.Size = new System.Drawing.Size(64, 22);
      this.MSBranchToolStripLabel3.Text = "MSBranch:";
      // 
      // MSBranchToolStripTextBox3
      // 
      this.MSBranchToolStripTextBox3.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSBranchToolStripTextBox3.Name = "MSBranchToolStripTextBox3";
      this.MSBranchToolStripTextBox3.Size = new System.Drawing.Size(100, 25);
      // 
      // MSVoucherNameToolStripLabel3
      // 
      this.MSVoucherNameToolStripLabel3.Name = "MSVoucherNameToolStripLabel3";
      this.MSVoucherNameToolStripLabel3.Size = new System.Drawing.Size(102, 22);
      this.MSVoucherNameToolStripLabel3.Text = "MSVoucherName:";
      // 
      // MSVoucherNameToolStripTextBox3
      // 
      this.MSVoucherNameToolStripTextBox3.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSVoucherNameToolStripTextBox3.Name = "MSVoucherNameToolStripTextBox3";
      this.MSVoucherNameToolStripTextBox3.Size = new System.Drawing.Size(100, 25);
      // 
      // MSRef2ToolStripLabel
      // 
      this.MSRef2ToolStripLabel.Name = "MSRef2ToolStripLabel";
      this.MSRef2ToolStripLabel.Size = new System.Drawing.Size(50, 22);
      this.MSRef2ToolStripLabel.Text = "MSRef2:";
      // 
      // MSRef2ToolStripTextBox
      // 
      this.MSRef2ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSRef2ToolStripTextBox.Name = "MSRef2ToolStripTextBox";
      this.MSRef2ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // FillByMSRef2ToolStripButton
      // 
      this.FillByMSRef2ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
      this.FillByMSRef2ToolStripButton.Name = "FillByMSRef2ToolStripButton";
      this.FillByMSRef2ToolStripButton.Size = new System.Drawing.Size(79, 22);
      this.FillByMSRef2ToolStripButton.Text = "FillByMSRef2";
      // 
      // FillByMSRef3ToolStrip
      // 
      this.FillByMSRef3ToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MSBranchToolStripLabel4,
            this.MSBranchToolStripTextBox4,
            this.MSVoucherNameToolStripLabel4,
            this.MSVoucherNameToolStripTextBox4,
            this.MSRef3ToolStripLabel,
            this.MSRef3ToolStripTextBox,
            this.FillByMSRef3ToolStripButton});
      this.FillByMSRef3ToolStrip.Location = new System.Drawing.Point(0, 0);
      this.FillByMSRef3ToolStrip.Name = "FillByMSRef3ToolStrip";
      this.FillByMSRef3ToolStrip.Size = new System.Drawing.Size(1255, 25);
      this.FillByMSRef3ToolStrip.TabIndex = 389;
      this.FillByMSRef3ToolStrip.Text = "FillByMSRef3ToolStrip";
      this.FillByMSRef3ToolStrip.Visible = false;
      // 
      // MSBranchToolStripLabel4
      // 
      this.MSBranchToolStripLabel4.Name = "MSBranchToolStripLabel4";
      this.MSBranchToolStripLabel4.Size = new System.Drawing.Size(64, 22);
      this.MSBranchToolStripLabel4.Text = "MSBranch:";
      // 
      // MSBranchToolStripTextBox4
      // 
      this.MSBranchToolStripTextBox4.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSBranchToolStripTextBox4.Name = "MSBranchToolStripTextBox4";
      this.MSBranchToolStripTextBox4.Size = new System.Drawing.Size(100, 25);
      // 
      // MSVoucherNameToolStripLabel4
      // 
      this.MSVoucherNameToolStripLabel4.Name = "MSVoucherNameToolStripLabel4";
      this.MSVoucherNameToolStripLabel4.Size = new System.Drawing.Size(102, 22);
      this.MSVoucherNameToolStripLabel4.Text = "MSVoucherName:";
      // 
      // MSVoucherNameToolStripTextBox4
      // 
      this.MSVoucherNameToolStripTextBox4.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSVoucherNameToolStripTextBox4.Name = "MSVoucherNameToolStripTextBox4";
      this.MSVoucherNameToolStripTextBox4.Size = new System.Drawing.Size(100, 25);
      // 
      // MSRef3ToolStripLabel
      // 
      this.MSRef3ToolStripLabel.Name = "MSRef3ToolStripLabel";
      this.MSRef3ToolStripLabel.Size = new System.Drawing.Size(50, 22);
      this.MSRef3ToolStripLabel.Text = "MSRef3:";
      // 
      // MSRef3ToolStripTextBox
      // 
      this.MSRef3ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSRef3ToolStripTextBox.Name = "MSRef3ToolStripTextBox";
      this.MSRef3ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // FillByMSRef3ToolStripButton
      // 
      this.FillByMSRef3ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
      this.FillByMSRef3ToolStripButton.Name = "FillByMSRef3ToolStripButton";
      this.FillByMSRef3ToolStripButton.Size = new System.Drawing.Size(79, 22);
      this.FillByMSRef3ToolStripButton.Text = "FillByMSRef3";
      // 
      // FillByMSRef4ToolStrip
      // 
      this.FillByMSRef4ToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MSBranchToolStripLabel5,
            this.MSBranchToolStripTextBox5,
            this.MSVoucherNameToolStripLabel5,
            this.MSVoucherNameToolStripTextBox5,
            this.MSRef4ToolStripLabel,
            this.MSRef4ToolStripTextBox,
            this.FillByMSRef4ToolStripButton});
      this.FillByMSRef4ToolStrip.Location = new System.Drawing.Point(0, 0);
      this.FillByMSRef4ToolStrip.Name = "FillByMSRef4ToolStrip";
      this.FillByMSRef4ToolStrip.Size = new System.Drawing.Size(1255, 25);
      this.FillByMSRef4ToolStrip.TabIndex = 390;
      this.FillByMSRef4ToolStrip.Text = "FillByMSRef4ToolStrip";
      this.FillByMSRef4ToolStrip.Visible = false;
      // 
      // MSBranchToolStripLabel5
      // 
      this.MSBranchToolStripLabel5.Name = "MSBranchToolStripLabel5";
      this.MSBranchToolStripLabel5.Size = new System.Drawing.Size(64, 22);
      this.MSBranchToolStripLabel5.Text = "MSBranch:";
      // 
      // MSBranchToolStripTextBox5
      // 
      this.MSBranchToolStripTextBox5.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSBranchToolStripTextBox5.Name = "MSBranchToolStripTextBox5";
      this.MSBranchToolStripTextBox5.Size = new System.Drawing.Size(100, 25);
      // 
      // MSVoucherNameToolStripLabel5
      // 
      this.MSVoucherNameToolStripLabel5.Name = "MSVoucherNameToolStripLabel5";
      this.MSVoucherNameToolStripLabel5.Size = new System.Drawing.Size(102, 22);
      this.MSVoucherNameToolStripLabel5.Text = "MSVoucherName:";
      // 
      // MSVoucherNameToolStripTextBox5
      // 
      this.MSVoucherNameToolStripTextBox5.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSVoucherNameToolStripTextBox5.Name = "MSVoucherNameToolStripTextBox5";
      this.MSVoucherNameToolStripTextBox5.Size = new System.Drawing.Size(100, 25);
      // 
      // MSRef4ToolStripLabel
      // 
      this.MSRef4ToolStripLabel.Name = "MSRef4ToolStripLabel";
      this.MSRef4ToolStripLabel.Size = new System.Drawing.Size(50, 22);
      this.MSRef4ToolStripLabel.Text = "MSRef4:";
      // 
      // MSRef4ToolStripTextBox
      // 
      this.MSRef4ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSRef4ToolStripTextBox.Name = "MSRef4ToolStripTextBox";
      this.MSRef4ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // FillByMSRef4ToolStripButton
      // 
      this.FillByMSRef4ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
      this.FillByMSRef4ToolStripButton.Name = "FillByMSRef4ToolStripButton";
      this.FillByMSRef4ToolStripButton.Size = new System.Drawing.Size(79, 22);
      this.FillByMSRef4ToolStripButton.Text = "FillByMSRef4";
      // 
      // FillByMSRef5ToolStrip
      // 
      this.FillByMSRef5ToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MSBranchToolStripLabel6,
            this.MSBranchToolStripTextBox6,
            this.MSVoucherNameToolStripLabel6,
            this.MSVoucherNameToolStripTextBox6,
            this.MSRef5ToolStripLabel,
            this.MSRef5ToolStripTextBox,
            this.FillByMSRef5ToolStripButton});
      this.FillByMSRef5ToolStrip.Location = new System.Drawing.Point(0, 0);
      this.FillByMSRef5ToolStrip.Name = "FillByMSRef5ToolStrip";
      this.FillByMSRef5ToolStrip.Size = new System.Drawing.Size(1255, 25);
      this.FillByMSRef5ToolStrip.TabIndex = 391;
      this.FillByMSRef5ToolStrip.Text = "FillByMSRef5ToolStrip";
      this.FillByMSRef5ToolStrip.Visible = false;
      // 
      // MSBranchToolStripLabel6
      // 
      this.MSBranchToolStripLabel6.Name = "MSBranchToolStripLabel6";
      this.MSBranchToolStripLabel6.Size = new System.Drawing.Size(64, 22);
      this.MSBranchToolStripLabel6.Text = "MSBranch:";
      // 
      // MSBranchToolStripTextBox6
      // 
      this.MSBranchToolStripTextBox6.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSBranchToolStripTextBox6.Name = "MSBranchToolStripTextBox6";
      this.MSBranchToolStripTextBox6.Size = new System.Drawing.Size(100, 25);
      // 
      // MSVoucherNameToolStripLabel6
      // 
      this.MSVoucherNameToolStripLabel6.Name = "MSVoucherNameToolStripLabel6";
      this.MSVoucherNameToolStripLabel6.Size = new System.Drawing.Size(102, 22);
      this.MSVoucherNameToolStripLabel6.Text = "MSVoucherName:";
      // 
      // MSVoucherNameToolStripTextBox6
      // 
      this.MSVoucherNameToolStripTextBox6.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSVoucherNameToolStripTextBox6.Name = "MSVoucherNameToolStripTextBox6";
      this.MSVoucherNameToolStripTextBox6.Size = new System.Drawing.Size(100, 25);
      // 
      // MSRef5ToolStripLabel
      // 
      this.MSRef5ToolStripLabel.Name = "MSRef5ToolStripLabel";
      this.MSRef5ToolStripLabel.Size = new System.Drawing.Size(50, 22);
      this.MSRef5ToolStripLabel.Text = "MSRef5:";
      // 
      // MSRef5ToolStripTextBox
      // 
      this.MSRef5ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSRef5ToolStripTextBox.Name = "MSRef5ToolStripTextBox";
      this.MSRef5ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // FillByMSRef5ToolStripButton
      // 
      this.FillByMSRef5ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
      this.FillByMSRef5ToolStripButton.Name = "FillByMSRef5ToolStripButton";
      this.FillByMSRef5ToolStripButton.Size = new System.Drawing.Size(79, 22);
      this.FillByMSRef5ToolStripButton.Text = "FillByMSRef5";
      // 
      // FillByMSRef6ToolStrip
      // 
      this.FillByMSRef6ToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MSBranchToolStripLabel7,
            this.MSBranchToolStripTextBox7,
            this.MSVoucherNameToolStripLabel7,
            this.MSVoucherNameToolStripTextBox7,
            this.MSRef6ToolStripLabel,
            this.MSRef6ToolStripTextBox,
            this.FillByMSRef6ToolStripButton});
      this.FillByMSRef6ToolStrip.Location = new System.Drawing.Point(0, 0);
      this.FillByMSRef6ToolStrip.Name = "FillByMSRef6ToolStrip";
      this.FillByMSRef6ToolStrip.Size = new System.Drawing.Size(1255, 25);
      this.FillByMSRef6ToolStrip.TabIndex = 392;
      this.FillByMSRef6ToolStrip.Text = "FillByMSRef6ToolStrip";
      this.FillByMSRef6ToolStrip.Visible = false;
      // 
      // MSBranchToolStripLabel7
      // 
      this.MSBranchToolStripLabel7.Name = "MSBranchToolStripLabel7";
      this.MSBranchToolStripLabel7.Size = new System.Drawing.Size(64, 22);
      this.MSBranchToolStripLabel7.Text = "MSBranch:";
      // 
      // MSBranchToolStripTextBox7
      // 
      this.MSBranchToolStripTextBox7.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSBranchToolStripTextBox7.Name = "MSBranchToolStripTextBox7";
      this.MSBranchToolStripTextBox7.Size = new System.Drawing.Size(100, 25);
      // 
      // MSVoucherNameToolStripLabel7
      // 
      this.MSVoucherNameToolStripLabel7.Name = "MSVoucherNameToolStripLabel7";
      this.MSVoucherNameToolStripLabel7.Size = new System.Drawing.Size(102, 22);
      this.MSVoucherNameToolStripLabel7.Text = "MSVoucherName:";
      // 
      // MSVoucherNameToolStripTextBox7
      // 
      this.MSVoucherNameToolStripTextBox7.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSVoucherNameToolStripTextBox7.Name = "MSVoucherNameToolStripTextBox7";
      this.MSVoucherNameToolStripTextBox7.Size = new System.Drawing.Size(100, 25);
      // 
      // MSRef6ToolStripLabel
      // 
      this.MSRef6ToolStripLabel.Name = "MSRef6ToolStripLabel";
      this.MSRef6ToolStripLabel.Size = new System.Drawing.Size(50, 22);
      this.MSRef6ToolStripLabel.Text = "MSRef6:";
      // 
      // MSRef6ToolStripTextBox
      // 
      this.MSRef6ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSRef6ToolStripTextBox.Name = "MSRef6ToolStripTextBox";
      this.MSRef6ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // FillByMSRef6ToolStripButton
      // 
      this.FillByMSRef6ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
      this.FillByMSRef6ToolStripButton.Name = "FillByMSRef6ToolStripButton";
      this.FillByMSRef6ToolStripButton.Size = new System.Drawing.Size(79, 22);
      this.FillByMSRef6ToolStripButton.Text = "FillByMSRef6";
      // 
      // FillByMSRef7ToolStrip
      // 
      this.FillByMSRef7ToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MSBranchToolStripLabel8,
            this.MSBranchToolStripTextBox8,
            this.MSVoucherNameToolStripLabel8,
            this.MSVoucherNameToolStripTextBox8,
            this.MSRef7ToolStripLabel,
            this.MSRef7ToolStripTextBox,
            this.FillByMSRef7ToolStripButton});
      this.FillByMSRef7ToolStrip.Location = new System.Drawing.Point(0, 0);
      this.FillByMSRef7ToolStrip.Name = "FillByMSRef7ToolStrip";
      this.FillByMSRef7ToolStrip.Size = new System.Drawing.Size(1255, 25);
      this.FillByMSRef7ToolStrip.TabIndex = 393;
      this.FillByMSRef7ToolStrip.Text = "FillByMSRef7ToolStrip";
      this.FillByMSRef7ToolStrip.Visible = false;
      // 
      // MSBranchToolStripLabel8
      // 
      this.MSBranchToolStripLabel8.Name = "MSBranchToolStripLabel8";
      this.MSBranchToolStripLabel8.Size = new System.Drawing.Size(64, 22);
      this.MSBranchToolStripLabel8.Text = "MSBranch:";
      // 
      // MSBranchToolStripTextBox8
      // 
      this.MSBranchToolStripTextBox8.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSBranchToolStripTextBox8.Name = "MSBranchToolStripTextBox8";
      this.MSBranchToolStripTextBox8.Size = new System.Drawing.Size(100, 25);
      // 
      // MSVoucherNameToolStripLabel8
      // 
      this.MSVoucherNameToolStripLabel8.Name = "MSVoucherNameToolStripLabel8";
      this.MSVoucherNameToolStripLabel8.Size = new System.Drawing.Size(102, 22);
      this.MSVoucherNameToolStripLabel8.Text = "MSVoucherName:";
      // 
      // MSVoucherNameToolStripTextBox8
      // 
      this.MSVoucherNameToolStripTextBox8.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSVoucherNameToolStripTextBox8.Name = "MSVoucherNameToolStripTextBox8";
      this.MSVoucherNameToolStripTextBox8.Size = new System.Drawing.Size(100, 25);
      // 
      // MSRef7ToolStripLabel
      // 
      this.MSRef7ToolStripLabel.Name = "MSRef7ToolStripLabel";
      this.MSRef7ToolStripLabel.Size = new System.Drawing.Size(50, 22);
      this.MSRef7ToolStripLabel.Text = "MSRef7:";
      // 
      // MSRef7ToolStripTextBox
      // 
      this.MSRef7ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSRef7ToolStripTextBox.Name = "MSRef7ToolStripTextBox";
      this.MSRef7ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // FillByMSRef7ToolStripButton
      // 
      this.FillByMSRef7ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
      this.FillByMSRef7ToolStripButton.Name = "FillByMSRef7ToolStripButton";
      this.FillByMSRef7ToolStripButton.Size = new System.Drawing.Size(79, 22);
      this.FillByMSRef7ToolStripButton.Text = "FillByMSRef7";
      // 
      // FillByMSRef8ToolStrip
      // 
      this.FillByMSRef8ToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MSBranchToolStripLabel9,
            this.MSBranchToolStripTextBox9,
            this.MSVoucherNameToolStripLabel9,
            this.MSVoucherNameToolStripTextBox9,
            this.MSRef8ToolStripLabel,
            this.MSRef8ToolStripTextBox,
            this.FillByMSRef8ToolStripButton});
      this.FillByMSRef8ToolStrip.Location = new System.Drawing.Point(0, 0);
      this.FillByMSRef8ToolStrip.Name = "FillByMSRef8ToolStrip";
      this.FillByMSRef8ToolStrip.Size = new System.Drawing.Size(1255, 25);
      this.FillByMSRef8ToolStrip.TabIndex = 394;
      this.FillByMSRef8ToolStrip.Text = "FillByMSRef8ToolStrip";
      this.FillByMSRef8ToolStrip.Visible = false;
      // 
      // MSBranchToolStripLabel9
      // 
      this.MSBranchToolStripLabel9.Name = "MSBranchToolStripLabel9";
      this.MSBranchToolStripLabel9.Size = new System.Drawing.Size(64, 22);
      this.MSBranchToolStripLabel9.Text = "MSBranch:";
      // 
      // MSBranchToolStripTextBox9
      // 
      this.MSBranchToolStripTextBox9.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSBranchToolStripTextBox9.Name = "MSBranchToolStripTextBox9";
      this.MSBranchToolStripTextBox9.Size = new System.Drawing.Size(100, 25);
      // 
      // MSVoucherNameToolStripLabel9
      // 
      this.MSVoucherNameToolStripLabel9.Name = "MSVoucherNameToolStripLabel9";
      this.MSVoucherNameToolStripLabel9.Size = new System.Drawing.Size(102, 22);
      this.MSVoucherNameToolStripLabel9.Text = "MSVoucherName:";
      // 
      // MSVoucherNameToolStripTextBox9
      // 
      this.MSVoucherNameToolStripTextBox9.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSVoucherNameToolStripTextBox9.Name = "MSVoucherNameToolStripTextBox9";
      this.MSVoucherNameToolStripTextBox9.Size = new System.Drawing.Size(100, 25);
      // 
      // MSRef8ToolStripLabel
      // 
      this.MSRef8ToolStripLabel.Name = "MSRef8ToolStripLabel";
      this.MSRef8ToolStripLabel.Size = new System.Drawing.Size(50, 22);
      this.MSRef8ToolStripLabel.Text = "MSRef8:";
      // 
      // MSRef8ToolStripTextBox
      // 
      this.MSRef8ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSRef8ToolStripTextBox.Name = "MSRef8ToolStripTextBox";
      this.MSRef8ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // FillByMSRef8ToolStripButton
      // 
      this.FillByMSRef8ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
      this.FillByMSRef8ToolStripButton.Name = "FillByMSRef8ToolStripButton";
      this.FillByMSRef8ToolStripButton.Size = new System.Drawing.Size(79, 22);
      this.FillByMSRef8ToolStripButton.Text = "FillByMSRef8";
      // 
      // FillByMSRef9ToolStrip
      // 
      this.FillByMSRef9ToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MSBranchToolStripLabel10,
            this.MSBranchToolStripTextBox10,
            this.MSVoucherNameToolStripLabel10,
            this.MSVoucherNameToolStripTextBox10,
            this.MSRef9ToolStripLabel,
            this.MSRef9ToolStripTextBox,
            this.FillByMSRef9ToolStripButton});
      this.FillByMSRef9ToolStrip.Location = new System.Drawing.Point(0, 0);
      this.FillByMSRef9ToolStrip.Name = "FillByMSRef9ToolStrip";
      this.FillByMSRef9ToolStrip.Size = new System.Drawing.Size(1255, 25);
      this.FillByMSRef9ToolStrip.TabIndex = 395;
      this.FillByMSRef9ToolStrip.Text = "FillByMSRef9ToolStrip";
      this.FillByMSRef9ToolStrip.Visible = false;
      // 
      // MSBranchToolStripLabel10
      // 
      this.MSBranchToolStripLabel10.Name = "MSBranchToolStripLabel10";
      this.MSBranchToolStripLabel10.Size = new System.Drawing.Size(64, 22);
      this.MSBranchToolStripLabel10.Text = "MSBranch:";
      // 
      // MSBranchToolStripTextBox10
      // 
      this.MSBranchToolStripTextBox10.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSBranchToolStripTextBox10.Name = "MSBranchToolStripTextBox10";
      this.MSBranchToolStripTextBox10.Size = new System.Drawing.Size(100, 25);
      // 
      // MSVoucherNameToolStripLabel10
      // 
      this.MSVoucherNameToolStripLabel10.Name = "MSVoucherNameToolStripLabel10";
      this.MSVoucherNameToolStripLabel10.Size = new System.Drawing.Size(102, 22);
      this.MSVoucherNameToolStripLabel10.Text = "MSVoucherName:";
      // 
      // MSVoucherNameToolStripTextBox10
      // 
      this.MSVoucherNameToolStripTextBox10.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSVoucherNameToolStripTextBox10.Name = "MSVoucherNameToolStripTextBox10";
      this.MSVoucherNameToolStripTextBox10.Size = new System.Drawing.Size(100, 25);
      // 
      // MSRef9ToolStripLabel
      // 
      this.MSRef9ToolStripLabel.Name = "MSRef9ToolStripLabel";
      this.MSRef9ToolStripLabel.Size = new System.Drawing.Size(50, 22);
      this.MSRef9ToolStripLabel.Text = "MSRef9:";
      // 
      // MSRef9ToolStripTextBox
      // 
      this.MSRef9ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSRef9ToolStripTextBox.Name = "MSRef9ToolStripTextBox";
      this.MSRef9ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // FillByMSRef9ToolStripButton
      // 
      this.FillByMSRef9ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
      this.FillByMSRef9ToolStripButton.Name = "FillByMSRef9ToolStripButton";
      this.FillByMSRef9ToolStripButton.Size = new System.Drawing.Size(79, 22);
      this.FillByMSRef9ToolStripButton.Text = "FillByMSRef9";
      // 
      // FillByMSRef10ToolStrip
      // 
      this.FillByMSRef10ToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.MSBranchToolStripLabel11,
            this.MSBranchToolStripTextBox11,
            this.MSVoucherNameToolStripLabel11,
            this.MSVoucherNameToolStripTextBox11,
            this.MSRef10ToolStripLabel,
            this.MSRef10ToolStripTextBox,
            this.FillByMSRef10ToolStripButton});
      this.FillByMSRef10ToolStrip.Location = new System.Drawing.Point(0, 0);
      this.FillByMSRef10ToolStrip.Name = "FillByMSRef10ToolStrip";
      this.FillByMSRef10ToolStrip.Size = new System.Drawing.Size(1255, 25);
      this.FillByMSRef10ToolStrip.TabIndex = 396;
      this.FillByMSRef10ToolStrip.Text = "FillByMSRef10ToolStrip";
      this.FillByMSRef10ToolStrip.Visible = false;
      // 
      // MSBranchToolStripLabel11
      // 
      this.MSBranchToolStripLabel11.Name = "MSBranchToolStripLabel11";
      this.MSBranchToolStripLabel11.Size = new System.Drawing.Size(64, 22);
      this.MSBranchToolStripLabel11.Text = "MSBranch:";
      // 
      // MSBranchToolStripTextBox11
      // 
      this.MSBranchToolStripTextBox11.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSBranchToolStripTextBox11.Name = "MSBranchToolStripTextBox11";
      this.MSBranchToolStripTextBox11.Size = new System.Drawing.Size(100, 25);
      // 
      // MSVoucherNameToolStripLabel11
      // 
      this.MSVoucherNameToolStripLabel11.Name = "MSVoucherNameToolStripLabel11";
      this.MSVoucherNameToolStripLabel11.Size = new System.Drawing.Size(102, 22);
      this.MSVoucherNameToolStripLabel11.Text = "MSVoucherName:";
      // 
      // MSVoucherNameToolStripTextBox11
      // 
      this.MSVoucherNameToolStripTextBox11.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSVoucherNameToolStripTextBox11.Name = "MSVoucherNameToolStripTextBox11";
      this.MSVoucherNameToolStripTextBox11.Size = new System.Drawing.Size(100, 25);
      // 
      // MSRef10ToolStripLabel
      // 
      this.MSRef10ToolStripLabel.Name = "MSRef10ToolStripLabel";
      this.MSRef10ToolStripLabel.Size = new System.Drawing.Size(56, 22);
      this.MSRef10ToolStripLabel.Text = "MSRef10:";
      // 
      // MSRef10ToolStripTextBox
      // 
      this.MSRef10ToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
      this.MSRef10ToolStripTextBox.Name = "MSRef10ToolStripTextBox";
      this.MSRef10ToolStripTextBox.Size = new System.Drawing.Size(100, 25);
      // 
      // FillByMSRef10ToolStripButton
      // 
      this.FillByMSRef10ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
      this.FillByMSRef10ToolStripButton.Name = "FillByMSRef10ToolStripButton";
      this.FillByMSRef10ToolStripButton.Size = new System.Drawing.Size(85, 22);
      this.FillByMSRef10ToolStripButton.Text = "FillByMSRef10";
      // 
      // Button4
      //
      this.Button4.BackColor = System.Drawing.Color.Teal;
      this.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
      this.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.Button4.FlatAppearance.BorderSize = 0;
      this.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
      this.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.Button4.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.Button4.ForeColor = System.Drawing.Color.White;
      this.Button4.Location = new System.Drawing.Point(851, -1);
      this.Button4.Name = "Button4";
      this.Button4.Size = new System.Drawing.Size(81, 33);
      this.Button4.TabIndex = 413;
      this.Button4.Text = "X";
      this.Button4.UseVisualStyleBackColor = false;
      //
      // MoveLbl
      //
      this.MoveLbl.BackColor = System.Drawing.Color.Teal;
      this.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top;
      this.MoveLbl.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.MoveLbl.ForeColor = System.Drawing.Color.White;
      this.MoveLbl.Location = new System.Drawing.Point(0, 0);
      this.MoveLbl.Name = "MoveLbl";
      this.MoveLbl.Size = new System.Drawing.Size(932, 33);
      this.MoveLbl.TabIndex = 414;
      this.MoveLbl.Text = "  Search";
      this.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
      //
      // RectangleShape2
      //
      this.RectangleShape2.BackColor = System.Drawing.Color.Transparent;
      this.RectangleShape2.BorderColor = System.Drawing.Color.Teal;
      this.RectangleShape2.BorderWidth = 5;
      this.RectangleShape2.Location = new System.Drawing.Point(1104, 553);
      this.RectangleShape2.Name = "RectangleShape2";
      this.RectangleShape2.Size = new System.Drawing.Size(11, 18);
      //
      // ShapeContainer1
      //
      this.ShapeContainer1.Location = new System.Drawing.Point(0, 0);
      this.ShapeContainer1.Margin = new System.Windows.Forms.Padding(0);
      this.ShapeContainer1.Name = "ShapeContainer1";
      this.ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] {
            this.RectangleShape2});
      this.ShapeContainer1.Size = new System.Drawing.Size(932, 625);
      this.ShapeContainer1.TabIndex = 415;
      this.ShapeContainer1.TabStop = false;
      //
      // OpenBtn
      //
      this.OpenBtn.BackColor = System.Drawing.Color.Teal;
      this.OpenBtn.FlatAppearance.BorderColor = System.Drawing.Color.White;
      this.OpenBtn.FlatAppearance.BorderSize = 0;
      this.OpenBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru;
      this.OpenBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
      this.OpenBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
      this.OpenBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
      this.OpenBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.OpenBtn.ForeColor = System.Drawing.Color.White;
      this.OpenBtn.Location = new System.Drawing.Point(769, 573);
      this.OpenBtn.Name = "OpenBtn";
      this.OpenBtn.Size = new System.Drawing.Size(151, 40);
      this.OpenBtn.TabIndex = 676;
      this.OpenBtn.Text = "Open";
      this.OpenBtn.UseVisualStyleBackColor = false;
      //
      // SearchVoucherFrm
      // 
      this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
      this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
      this.ClientSize = new System.Drawing.Size(932, 625);
      this.Controls.Add(this.OpenBtn);
      this.Controls.Add(this.Button4);
      this.Controls.Add(this.MoveLbl);
      this.Controls.Add(this.VCRefHeadDataGridView);
      this.Controls.Add(this.TodayPic);
      this.Controls.Add(this.TabControl1);
      this.Controls.Add(this.DateTimePicker2);
      this.Controls.Add(this.DateTimePicker1);
      this.Controls.Add(this.TransactionSingleTBLDataGridView);
      this.Controls.Add(this.FillByMSRef10ToolStrip);
      this.Controls.Add(this.FillByMSRef9ToolStrip);
      this.Controls.Add(this.FillByMSRef8ToolStrip);
      this.Controls.Add(this.FillByMSRef7ToolStrip);
      this.Controls.Add(this.FillByMSRef6ToolStrip);
      this.Controls.Add(this.FillByMSRef5ToolStrip);
      this.Controls.Add(this.FillByMSRef4ToolStrip);
      this.Controls.Add(this.FillByMSRef3ToolStrip);
      this.Controls.Add(this.FillByMSRef2ToolStrip);
      this.Controls.Add(this.FillByMSRef1ToolStrip);
      this.Controls.Add(this.FillByMSReferenceBVRToolStrip);
      this.Controls.Add(this.FillByMSReferenceToolStrip);
      this.Controls.Add(this.FillByRefToolStrip);
      this.Controls.Add(this.FillByMSVoucherNameMSBranchToolStrip);
      this.Controls.Add(this.TransactionSingleTBLBindingNavigator);
      this.Controls.Add(this.ShapeContainer1);
      this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
      this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
      this.Name = "SearchVoucherFrm";
      this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
      this.Text = "SearchVoucherFrm";
      ((System.ComponentModel.ISupportInitialize)(this.TransactionSingleTBLBindingNavigator)).EndInit();
      this.TransactionSingleTBLBindingNavigator.ResumeLayout(false);
      this.TransactionSingleTBLBindingNavigator.PerformLayout();
      ((System.ComponentModel.ISupportInitialize)(this.TransactionSingleTBLBindingSource)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.TransactionSingleTBLDataGridView)).EndInit();
      this.FillByMSVoucherNameMSBranchToolStrip.ResumeLayout(false);
      this.FillByMSVoucherNameMSBranchToolStrip.PerformLayout();
      this.TabControl1.ResumeLayout(false);
      this.TabPage1.ResumeLayout(false);
      this.TabPage2.ResumeLayout(false);
      this.TabPage2.PerformLayout();
      this.TabPage3.ResumeLayout(false);
      ((System.ComponentModel.ISupportInitialize)(this.VCRefHeadDataGridView)).EndInit();
      ((System.ComponentModel.ISupportInitialize)(this.VCRefHeadBindingSource)).EndInit();
      this.FillByRefToolStrip.ResumeLayout(false);
      this.FillByRefToolStrip.PerformLayout();
      this.FillByMSReferenceToolStrip.ResumeLayout(false);
      this.FillByMSReferenceToolStrip.PerformLayout();
      this.FillByMSReferenceBVRToolStrip.ResumeLayout(false);
      this.FillByMSReferenceBVRToolStrip.PerformLayout();
      this.FillByMSRef1ToolStrip.ResumeLayout(false);
      this.FillByMSRef1ToolStrip.PerformLayout();
      this.FillByMSRef2ToolStrip.ResumeLayout(false);
      this.FillByMSRef2ToolStrip.PerformLayout();
      this.FillByMSRef3ToolStrip.ResumeLayout(false);
      this.FillByMSRef3ToolStrip.PerformLayout();
      this.FillByMSRef4ToolStrip.ResumeLayout(false);
      this.FillByMSRef4ToolStrip.PerformLayout();
      this.FillByMSRef5ToolStrip.ResumeLayout(false);
      this.FillByMSRef5ToolStrip.PerformLayout();
      this.FillByMSRef6ToolStrip.ResumeLayout(false);
      this.FillByMSRef6ToolStrip.PerformLayout();
      this.FillByMSRef7ToolStrip.ResumeLayout(false);
      this.FillByMSRef7ToolStrip.PerformLayout();
      this.FillByMSRef8ToolStrip.ResumeLayout(false);
      this.FillByMSRef8ToolStrip.PerformLayout();
      this.FillByMSRef9ToolStrip.ResumeLayout(false);
      this.FillByMSRef9ToolStrip.PerformLayout();
      this.FillByMSRef10ToolStrip.ResumeLayout(false);
      this.FillByMSRef10ToolStrip.PerformLayout();
      this.ResumeLayout(false);
      this.PerformLayout();

    }
	}
}
