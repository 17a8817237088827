using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    [DesignerGenerated()]
    public partial class QuickItemSearch : System.Windows.Forms.Form
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(QuickItemSearch));
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle1 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle2 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle4 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle5 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle6 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle7 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle8 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle DataGridViewCellStyle9 = new System.Windows.Forms.DataGridViewCellStyle();
            this.ItemHeadTblBindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
            this.BindingNavigatorAddNewItem = new System.Windows.Forms.ToolStripButton();
            this.ItemHeadTblBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.DordaFenDBDataSet = new DordaFenDBDataSet();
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
            this.ItemHeadTblBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            this.ItemHeadTblDataGridView = new System.Windows.Forms.DataGridView();
            this.FillByItemNameToolStrip = new System.Windows.Forms.ToolStrip();
            this.ItemNameToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            this.ItemNameToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            this.FillByItemNameToolStripButton = new System.Windows.Forms.ToolStripButton();
            this.serchbtn = new System.Windows.Forms.Button();
            this.Button14 = new System.Windows.Forms.Button();
            this.ItemSearchModeComboBox = new System.Windows.Forms.ComboBox();
            this.SearchText2 = new System.Windows.Forms.TextBox();
            this.FillByItemCodeSmartToolStrip = new System.Windows.Forms.ToolStrip();
            this.ItemCodeToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            this.ItemCodeToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            this.FillByItemCodeSmartToolStripButton = new System.Windows.Forms.ToolStripButton();
            this.FillByItemBarcodeSmartToolStrip = new System.Windows.Forms.ToolStrip();
            this.ItemBarcodeToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            this.ItemBarcodeToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            this.FillByItemBarcodeSmartToolStripButton = new System.Windows.Forms.ToolStripButton();
            this.summarypnl = new System.Windows.Forms.Panel();
            this.Button18 = new System.Windows.Forms.Button();
            this.Button19 = new System.Windows.Forms.Button();
            this.Button17 = new System.Windows.Forms.Button();
            this.Button12 = new System.Windows.Forms.Button();
            this.Button13 = new System.Windows.Forms.Button();
            this.Button15 = new System.Windows.Forms.Button();
            this.Button16 = new System.Windows.Forms.Button();
            this.Button11 = new System.Windows.Forms.Button();
            this.Button10 = new System.Windows.Forms.Button();
            this.Button9 = new System.Windows.Forms.Button();
            this.ItemImagePictureBox1 = new System.Windows.Forms.PictureBox();
            this.Button8 = new System.Windows.Forms.Button();
            this.Button7 = new System.Windows.Forms.Button();
            this.Button5 = new System.Windows.Forms.Button();
            this.Button6 = new System.Windows.Forms.Button();
            this.Button4 = new System.Windows.Forms.Button();
            this.Button3 = new System.Windows.Forms.Button();
            this.Button2 = new System.Windows.Forms.Button();
            this.Button1 = new System.Windows.Forms.Button();
            this.StockLocationHeadDataGridView = new System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn7 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn8 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn9 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.LocationStkIN = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.LocationStkOUT = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.StockLocationHeadBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.BranchHeadTblDataGridView = new System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.BranchStkIN = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.BranchStkOUT = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.BranchHeadTblBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.BatchHeadDataGridView = new System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn10 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn11 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn12 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn21 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.BatchStkIN = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.BatchStkOUT = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.BatchHeadBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.BalLocationStk = new System.Windows.Forms.Button();
            this.StockLocOUT = new System.Windows.Forms.Button();
            this.stklocin = new System.Windows.Forms.Button();
            this.ComboBox1 = new System.Windows.Forms.ComboBox();
            this.BalanceBtn = new System.Windows.Forms.Button();
            this.StockOut = new System.Windows.Forms.Button();
            this.StkInBtn = new System.Windows.Forms.Button();
            this.OldDate = new System.Windows.Forms.DateTimePicker();
            this.NewDate = new System.Windows.Forms.DateTimePicker();
            this.LoadBtn = new System.Windows.Forms.Button();
            this.ItemHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter();
            this.TableAdapterManager = new DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            this.BranchHeadTblTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter();
            this.StockLocationHeadTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter();
            this.BatchHeadTableAdapter = new DordaFen.DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter();
            this.BatchStkinbtn = new System.Windows.Forms.Button();
            this.BatchStkOOUT = new System.Windows.Forms.Button();
            this.BalBatch = new System.Windows.Forms.Button();
            this.Panel1 = new System.Windows.Forms.Panel();
            this.Label1 = new System.Windows.Forms.Label();
            this.balstk2 = new System.Windows.Forms.Button();
            this.stockout2 = new System.Windows.Forms.Button();
            this.stockin2 = new System.Windows.Forms.Button();
            this.FillByBatchItemCodeToolStrip = new System.Windows.Forms.ToolStrip();
            this.BatchItemCodeToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            this.BatchItemCodeToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            this.FillByBatchItemCodeToolStripButton = new System.Windows.Forms.ToolStripButton();
            this.Button21 = new System.Windows.Forms.Button();
            this.RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
            this.ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
            this.Timer1 = new System.Windows.Forms.Timer(this.components);
            this.Button22 = new System.Windows.Forms.Button();
            this.MoveLbl = new System.Windows.Forms.Label();
            this.newpermission = new System.Windows.Forms.TextBox();
            this.PermissionTimer = new System.Windows.Forms.Timer(this.components);
            this.ShowCostCtrG = new System.Windows.Forms.TextBox();
            this.ShowCostTxt = new System.Windows.Forms.TextBox();
            this.ViewTxt = new System.Windows.Forms.TextBox();
            this.ShowCostTimer = new System.Windows.Forms.Timer(this.components);
            this.DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ItemCostRate = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.ItemSaleRate = new System.Windows.Forms.DataGridViewTextBoxColumn();
            ((System.ComponentModel.ISupportInitialize)(this.ItemHeadTblBindingNavigator)).BeginInit();
            this.ItemHeadTblBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ItemHeadTblBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ItemHeadTblDataGridView)).BeginInit();
            this.FillByItemNameToolStrip.SuspendLayout();
            this.FillByItemCodeSmartToolStrip.SuspendLayout();
            this.FillByItemBarcodeSmartToolStrip.SuspendLayout();
            this.summarypnl.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ItemImagePictureBox1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.StockLocationHeadDataGridView)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.StockLocationHeadBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BranchHeadTblDataGridView)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BranchHeadTblBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BatchHeadDataGridView)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.BatchHeadBindingSource)).BeginInit();
            this.Panel1.SuspendLayout();
            this.FillByBatchItemCodeToolStrip.SuspendLayout();
            this.SuspendLayout();
            // 
            // ItemHeadTblBindingNavigator
            // 
            this.ItemHeadTblBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
            this.ItemHeadTblBindingNavigator.BindingSource = this.ItemHeadTblBindingSource;
            this.ItemHeadTblBindingNavigator.CountItem = this.BindingNavigatorCountItem;
            this.ItemHeadTblBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
            this.ItemHeadTblBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { this.BindingNavigatorMoveFirstItem, this.BindingNavigatorMovePreviousItem, this.BindingNavigatorSeparator, this.BindingNavigatorPositionItem, this.BindingNavigatorCountItem, this.BindingNavigatorSeparator1, this.BindingNavigatorMoveNextItem, this.BindingNavigatorMoveLastItem, this.BindingNavigatorSeparator2, this.BindingNavigatorAddNewItem, this.BindingNavigatorDeleteItem, this.ItemHeadTblBindingNavigatorSaveItem });
            this.ItemHeadTblBindingNavigator.Location = new System.Drawing.Point(0, 0);
            this.ItemHeadTblBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
            this.ItemHeadTblBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
            this.ItemHeadTblBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
            this.ItemHeadTblBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
            this.ItemHeadTblBindingNavigator.Name = "ItemHeadTblBindingNavigator";
            this.ItemHeadTblBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
            this.ItemHeadTblBindingNavigator.Size = new System.Drawing.Size(1254, 25);
            this.ItemHeadTblBindingNavigator.TabIndex = 0;
            this.ItemHeadTblBindingNavigator.Text = "BindingNavigator1";
            this.ItemHeadTblBindingNavigator.Visible = false;
            // 
            // BindingNavigatorAddNewItem
            // 
            this.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorAddNewItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
            this.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem";
            this.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorAddNewItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorAddNewItem.Text = "Add new";
            // 
            // ItemHeadTblBindingSource
            // 
            this.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl";
            this.ItemHeadTblBindingSource.DataSource = this.DordaFenDBDataSet;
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
            this.BindingNavigatorDeleteItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
            this.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            this.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // BindingNavigatorMoveFirstItem
            // 
            this.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveFirstItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            this.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMovePreviousItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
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
            this.BindingNavigatorPositionItem.Font = new System.Drawing.Font("Segoe UI", 9f);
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
            this.BindingNavigatorMoveNextItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
            this.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            this.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            this.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveLastItem.Image = (System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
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
            // ItemHeadTblBindingNavigatorSaveItem
            // 
            this.ItemHeadTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.ItemHeadTblBindingNavigatorSaveItem.Image = (System.Drawing.Image)resources.GetObject("ItemHeadTblBindingNavigatorSaveItem.Image");
            this.ItemHeadTblBindingNavigatorSaveItem.Name = "ItemHeadTblBindingNavigatorSaveItem";
            this.ItemHeadTblBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            this.ItemHeadTblBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // ItemHeadTblDataGridView
            // 
            this.ItemHeadTblDataGridView.AllowUserToAddRows = false;
            this.ItemHeadTblDataGridView.AllowUserToDeleteRows = false;
            this.ItemHeadTblDataGridView.AutoGenerateColumns = false;
            this.ItemHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
            this.ItemHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
            this.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.ItemHeadTblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { this.DataGridViewTextBoxColumn2, this.DataGridViewTextBoxColumn4, this.DataGridViewTextBoxColumn5, this.ItemCostRate, this.ItemSaleRate });
            this.ItemHeadTblDataGridView.DataSource = this.ItemHeadTblBindingSource;
            DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control;
            DataGridViewCellStyle1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise;
            DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black;
            DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            this.ItemHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle1;
            this.ItemHeadTblDataGridView.Location = new System.Drawing.Point(12, 86);
            this.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView";
            this.ItemHeadTblDataGridView.ReadOnly = true;
            this.ItemHeadTblDataGridView.RowHeadersVisible = false;
            this.ItemHeadTblDataGridView.RowTemplate.Height = 25;
            this.ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            this.ItemHeadTblDataGridView.Size = new System.Drawing.Size(606, 424);
            this.ItemHeadTblDataGridView.TabIndex = 1;
            // 
            // FillByItemNameToolStrip
            // 
            this.FillByItemNameToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { this.ItemNameToolStripLabel, this.ItemNameToolStripTextBox, this.FillByItemNameToolStripButton });
            this.FillByItemNameToolStrip.Location = new System.Drawing.Point(0, 0);
            this.FillByItemNameToolStrip.Name = "FillByItemNameToolStrip";
            this.FillByItemNameToolStrip.Size = new System.Drawing.Size(1254, 25);
            this.FillByItemNameToolStrip.TabIndex = 2;
            this.FillByItemNameToolStrip.Text = "FillByItemNameToolStrip";
            this.FillByItemNameToolStrip.Visible = false;
            // 
            // ItemNameToolStripLabel
            // 
            this.ItemNameToolStripLabel.Name = "ItemNameToolStripLabel";
            this.ItemNameToolStripLabel.Size = new System.Drawing.Size(66, 22);
            this.ItemNameToolStripLabel.Text = "ItemName:";
            // 
            // ItemNameToolStripTextBox
            // 
            this.ItemNameToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            this.ItemNameToolStripTextBox.Name = "ItemNameToolStripTextBox";
            this.ItemNameToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByItemNameToolStripButton
            // 
            this.FillByItemNameToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByItemNameToolStripButton.Name = "FillByItemNameToolStripButton";
            this.FillByItemNameToolStripButton.Size = new System.Drawing.Size(95, 22);
            this.FillByItemNameToolStripButton.Text = "FillByItemName";
            // 
            // serchbtn
            // 
            this.serchbtn.BackColor = System.Drawing.Color.Teal;
            this.serchbtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.serchbtn.FlatAppearance.BorderSize = 0;
            this.serchbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.serchbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.serchbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.serchbtn.Font = new System.Drawing.Font("Arial", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.serchbtn.ForeColor = System.Drawing.Color.White;
            this.serchbtn.Location = new System.Drawing.Point(536, 48);
            this.serchbtn.Name = "serchbtn";
            this.serchbtn.Size = new System.Drawing.Size(82, 32);
            this.serchbtn.TabIndex = 403;
            this.serchbtn.Text = "Search";
            this.serchbtn.UseVisualStyleBackColor = false;
            // 
            // Button14
            // 
            this.Button14.BackColor = System.Drawing.Color.Teal;
            this.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.Button14.FlatAppearance.BorderSize = 0;
            this.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            this.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button14.Font = new System.Drawing.Font("Arial", 14.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.Button14.ForeColor = System.Drawing.Color.White;
            this.Button14.Image = (System.Drawing.Image)resources.GetObject("Button14.Image");
            this.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button14.Location = new System.Drawing.Point(12, 48);
            this.Button14.Name = "Button14";
            this.Button14.Size = new System.Drawing.Size(45, 32);
            this.Button14.TabIndex = 402;
            this.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button14.UseVisualStyleBackColor = false;
            // 
            // ItemSearchModeComboBox
            // 
            this.ItemSearchModeComboBox.BackColor = System.Drawing.Color.White;
            this.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black;
            this.ItemSearchModeComboBox.FormattingEnabled = true;
            this.ItemSearchModeComboBox.Items.AddRange(new object[] { "Item Name Search", "Item Code Search", "Barcode Search" });
            this.ItemSearchModeComboBox.Location = new System.Drawing.Point(403, 54);
            this.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox";
            this.ItemSearchModeComboBox.Size = new System.Drawing.Size(127, 21);
            this.ItemSearchModeComboBox.TabIndex = 401;
            // 
            // SearchText2
            // 
            this.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.SearchText2.Font = new System.Drawing.Font("Arial", 15.75f);
            this.SearchText2.Location = new System.Drawing.Point(57, 48);
            this.SearchText2.Name = "SearchText2";
            this.SearchText2.Size = new System.Drawing.Size(480, 32);
            this.SearchText2.TabIndex = 400;
            // 
            // FillByItemCodeSmartToolStrip
            // 
            this.FillByItemCodeSmartToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { this.ItemCodeToolStripLabel, this.ItemCodeToolStripTextBox, this.FillByItemCodeSmartToolStripButton });
            this.FillByItemCodeSmartToolStrip.Location = new System.Drawing.Point(0, 0);
            this.FillByItemCodeSmartToolStrip.Name = "FillByItemCodeSmartToolStrip";
            this.FillByItemCodeSmartToolStrip.Size = new System.Drawing.Size(1254, 25);
            this.FillByItemCodeSmartToolStrip.TabIndex = 404;
            this.FillByItemCodeSmartToolStrip.Text = "FillByItemCodeSmartToolStrip";
            this.FillByItemCodeSmartToolStrip.Visible = false;
            // 
            // ItemCodeToolStripLabel
            // 
            this.ItemCodeToolStripLabel.Name = "ItemCodeToolStripLabel";
            this.ItemCodeToolStripLabel.Size = new System.Drawing.Size(62, 22);
            this.ItemCodeToolStripLabel.Text = "ItemCode:";
            // 
            // ItemCodeToolStripTextBox
            // 
            this.ItemCodeToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            this.ItemCodeToolStripTextBox.Name = "ItemCodeToolStripTextBox";
            this.ItemCodeToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByItemCodeSmartToolStripButton
            // 
            this.FillByItemCodeSmartToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByItemCodeSmartToolStripButton.Name = "FillByItemCodeSmartToolStripButton";
            this.FillByItemCodeSmartToolStripButton.Size = new System.Drawing.Size(122, 22);
            this.FillByItemCodeSmartToolStripButton.Text = "FillByItemCodeSmart";
            // 
            // FillByItemBarcodeSmartToolStrip
            // 
            this.FillByItemBarcodeSmartToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { this.ItemBarcodeToolStripLabel, this.ItemBarcodeToolStripTextBox, this.FillByItemBarcodeSmartToolStripButton });
            this.FillByItemBarcodeSmartToolStrip.Location = new System.Drawing.Point(0, 0);
            this.FillByItemBarcodeSmartToolStrip.Name = "FillByItemBarcodeSmartToolStrip";
            this.FillByItemBarcodeSmartToolStrip.Size = new System.Drawing.Size(1254, 25);
            this.FillByItemBarcodeSmartToolStrip.TabIndex = 405;
            this.FillByItemBarcodeSmartToolStrip.Text = "FillByItemBarcodeSmartToolStrip";
            this.FillByItemBarcodeSmartToolStrip.Visible = false;
            // 
            // ItemBarcodeToolStripLabel
            // 
            this.ItemBarcodeToolStripLabel.Name = "ItemBarcodeToolStripLabel";
            this.ItemBarcodeToolStripLabel.Size = new System.Drawing.Size(77, 22);
            this.ItemBarcodeToolStripLabel.Text = "ItemBarcode:";
            // 
            // ItemBarcodeToolStripTextBox
            // 
            this.ItemBarcodeToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            this.ItemBarcodeToolStripTextBox.Name = "ItemBarcodeToolStripTextBox";
            this.ItemBarcodeToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByItemBarcodeSmartToolStripButton
            // 
            this.FillByItemBarcodeSmartToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByItemBarcodeSmartToolStripButton.Name = "FillByItemBarcodeSmartToolStripButton";
            this.FillByItemBarcodeSmartToolStripButton.Size = new System.Drawing.Size(137, 22);
            this.FillByItemBarcodeSmartToolStripButton.Text = "FillByItemBarcodeSmart";
            // 
            // summarypnl
            // 
            this.summarypnl.Controls.Add(this.Button18);
            this.summarypnl.Controls.Add(this.Button19);
            this.summarypnl.Controls.Add(this.Button17);
            this.summarypnl.Controls.Add(this.Button12);
            this.summarypnl.Controls.Add(this.Button13);
            this.summarypnl.Controls.Add(this.Button15);
            this.summarypnl.Controls.Add(this.Button16);
            this.summarypnl.Controls.Add(this.Button11);
            this.summarypnl.Controls.Add(this.Button10);
            this.summarypnl.Controls.Add(this.Button9);
            this.summarypnl.Controls.Add(this.ItemImagePictureBox1);
            this.summarypnl.Controls.Add(this.Button8);
            this.summarypnl.Controls.Add(this.Button7);
            this.summarypnl.Controls.Add(this.Button5);
            this.summarypnl.Controls.Add(this.Button6);
            this.summarypnl.Controls.Add(this.Button4);
            this.summarypnl.Controls.Add(this.Button3);
            this.summarypnl.Controls.Add(this.Button2);
            this.summarypnl.Controls.Add(this.Button1);
            this.summarypnl.Controls.Add(this.StockLocationHeadDataGridView);
            this.summarypnl.Controls.Add(this.BranchHeadTblDataGridView);
            this.summarypnl.Controls.Add(this.BatchHeadDataGridView);
            this.summarypnl.Location = new System.Drawing.Point(624, 48);
            this.summarypnl.Name = "summarypnl";
            this.summarypnl.Size = new System.Drawing.Size(557, 498);
            this.summarypnl.TabIndex = 407;
            // 
            // Button18
            // 
            this.Button18.BackColor = System.Drawing.Color.ForestGreen;
            this.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button18.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen;
            this.Button18.FlatAppearance.BorderSize = 0;
            this.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen;
            this.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen;
            this.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button18.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button18.ForeColor = System.Drawing.Color.White;
            this.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button18.Location = new System.Drawing.Point(100, 469);
            this.Button18.Name = "Button18";
            this.Button18.Size = new System.Drawing.Size(292, 20);
            this.Button18.TabIndex = 446;
            this.Button18.Text = "0.000";
            this.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.Button18.UseVisualStyleBackColor = false;
            // 
            // Button19
            // 
            this.Button19.BackColor = System.Drawing.Color.ForestGreen;
            this.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button19.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen;
            this.Button19.FlatAppearance.BorderSize = 0;
            this.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen;
            this.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen;
            this.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button19.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button19.ForeColor = System.Drawing.Color.White;
            this.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button19.Location = new System.Drawing.Point(7, 469);
            this.Button19.Name = "Button19";
            this.Button19.Size = new System.Drawing.Size(93, 20);
            this.Button19.TabIndex = 445;
            this.Button19.Text = "Total Stock";
            this.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button19.UseVisualStyleBackColor = false;
            // 
            // Button17
            // 
            this.Button17.BackColor = System.Drawing.Color.ForestGreen;
            this.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button17.FlatAppearance.BorderSize = 0;
            this.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            this.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            this.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button17.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button17.ForeColor = System.Drawing.Color.White;
            this.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button17.Location = new System.Drawing.Point(187, 275);
            this.Button17.Name = "Button17";
            this.Button17.Size = new System.Drawing.Size(134, 20);
            this.Button17.TabIndex = 444;
            this.Button17.Text = "Expiry DT";
            this.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button17.UseVisualStyleBackColor = false;
            // 
            // Button12
            // 
            this.Button12.BackColor = System.Drawing.Color.ForestGreen;
            this.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button12.FlatAppearance.BorderSize = 0;
            this.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black;
            this.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black;
            this.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button12.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button12.ForeColor = System.Drawing.Color.White;
            this.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button12.Location = new System.Drawing.Point(320, 275);
            this.Button12.Name = "Button12";
            this.Button12.Size = new System.Drawing.Size(72, 20);
            this.Button12.TabIndex = 443;
            this.Button12.Text = "Qty";
            this.Button12.UseVisualStyleBackColor = false;
            // 
            // Button13
            // 
            this.Button13.BackColor = System.Drawing.Color.ForestGreen;
            this.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button13.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen;
            this.Button13.FlatAppearance.BorderSize = 0;
            this.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen;
            this.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen;
            this.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button13.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button13.ForeColor = System.Drawing.Color.White;
            this.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button13.Location = new System.Drawing.Point(87, 275);
            this.Button13.Name = "Button13";
            this.Button13.Size = new System.Drawing.Size(100, 20);
            this.Button13.TabIndex = 442;
            this.Button13.Text = "Production DT";
            this.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button13.UseVisualStyleBackColor = false;
            // 
            // Button15
            // 
            this.Button15.BackColor = System.Drawing.Color.ForestGreen;
            this.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button15.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen;
            this.Button15.FlatAppearance.BorderSize = 0;
            this.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen;
            this.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen;
            this.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button15.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button15.ForeColor = System.Drawing.Color.White;
            this.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button15.Location = new System.Drawing.Point(7, 275);
            this.Button15.Name = "Button15";
            this.Button15.Size = new System.Drawing.Size(80, 20);
            this.Button15.TabIndex = 441;
            this.Button15.Text = "Batch Code";
            this.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button15.UseVisualStyleBackColor = false;
            // 
            // Button16
            // 
            this.Button16.BackColor = System.Drawing.Color.ForestGreen;
            this.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button16.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen;
            this.Button16.FlatAppearance.BorderSize = 0;
            this.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen;
            this.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen;
            this.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button16.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button16.ForeColor = System.Drawing.Color.White;
            this.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button16.Location = new System.Drawing.Point(7, 253);
            this.Button16.Name = "Button16";
            this.Button16.Size = new System.Drawing.Size(385, 22);
            this.Button16.TabIndex = 440;
            this.Button16.Text = "Stock On Batches";
            this.Button16.UseVisualStyleBackColor = false;
            // 
            // Button11
            // 
            this.Button11.BackColor = System.Drawing.Color.Purple;
            this.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Purple;
            this.Button11.FlatAppearance.BorderSize = 0;
            this.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple;
            this.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple;
            this.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button11.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button11.ForeColor = System.Drawing.Color.White;
            this.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button11.Location = new System.Drawing.Point(474, 29);
            this.Button11.Name = "Button11";
            this.Button11.Size = new System.Drawing.Size(70, 20);
            this.Button11.TabIndex = 439;
            this.Button11.Text = "Qty";
            this.Button11.UseVisualStyleBackColor = false;
            // 
            // Button10
            // 
            this.Button10.BackColor = System.Drawing.Color.Purple;
            this.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Purple;
            this.Button10.FlatAppearance.BorderSize = 0;
            this.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple;
            this.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple;
            this.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button10.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button10.ForeColor = System.Drawing.Color.White;
            this.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button10.Location = new System.Drawing.Point(346, 29);
            this.Button10.Name = "Button10";
            this.Button10.Size = new System.Drawing.Size(129, 20);
            this.Button10.TabIndex = 438;
            this.Button10.Text = "Location";
            this.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button10.UseVisualStyleBackColor = false;
            // 
            // Button9
            // 
            this.Button9.BackColor = System.Drawing.Color.Purple;
            this.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Purple;
            this.Button9.FlatAppearance.BorderSize = 0;
            this.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple;
            this.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple;
            this.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button9.ForeColor = System.Drawing.Color.White;
            this.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button9.Location = new System.Drawing.Point(245, 29);
            this.Button9.Name = "Button9";
            this.Button9.Size = new System.Drawing.Size(101, 20);
            this.Button9.TabIndex = 437;
            this.Button9.Text = "Branch";
            this.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button9.UseVisualStyleBackColor = false;
            // 
            // ItemImagePictureBox1
            // 
            this.ItemImagePictureBox1.Location = new System.Drawing.Point(398, 295);
            this.ItemImagePictureBox1.Name = "ItemImagePictureBox1";
            this.ItemImagePictureBox1.Size = new System.Drawing.Size(146, 146);
            this.ItemImagePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom;
            this.ItemImagePictureBox1.TabIndex = 423;
            this.ItemImagePictureBox1.TabStop = false;
            // 
            // Button8
            // 
            this.Button8.BackColor = System.Drawing.Color.Crimson;
            this.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Crimson;
            this.Button8.FlatAppearance.BorderSize = 0;
            this.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson;
            this.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson;
            this.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button8.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button8.ForeColor = System.Drawing.Color.White;
            this.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button8.Location = new System.Drawing.Point(171, 29);
            this.Button8.Name = "Button8";
            this.Button8.Size = new System.Drawing.Size(68, 20);
            this.Button8.TabIndex = 436;
            this.Button8.Text = "Qty";
            this.Button8.UseVisualStyleBackColor = false;
            // 
            // Button7
            // 
            this.Button7.BackColor = System.Drawing.Color.Crimson;
            this.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Crimson;
            this.Button7.FlatAppearance.BorderSize = 0;
            this.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson;
            this.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson;
            this.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button7.ForeColor = System.Drawing.Color.White;
            this.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button7.Location = new System.Drawing.Point(7, 29);
            this.Button7.Name = "Button7";
            this.Button7.Size = new System.Drawing.Size(167, 20);
            this.Button7.TabIndex = 435;
            this.Button7.Text = "Branch";
            this.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button7.UseVisualStyleBackColor = false;
            // 
            // Button5
            // 
            this.Button5.BackColor = System.Drawing.Color.Purple;
            this.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Purple;
            this.Button5.FlatAppearance.BorderSize = 0;
            this.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple;
            this.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple;
            this.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button5.ForeColor = System.Drawing.Color.White;
            this.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button5.Location = new System.Drawing.Point(338, 226);
            this.Button5.Name = "Button5";
            this.Button5.Size = new System.Drawing.Size(206, 20);
            this.Button5.TabIndex = 434;
            this.Button5.Text = "0.000";
            this.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.Button5.UseVisualStyleBackColor = false;
            // 
            // Button6
            // 
            this.Button6.BackColor = System.Drawing.Color.Purple;
            this.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Purple;
            this.Button6.FlatAppearance.BorderSize = 0;
            this.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple;
            this.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple;
            this.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button6.ForeColor = System.Drawing.Color.White;
            this.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button6.Location = new System.Drawing.Point(245, 226);
            this.Button6.Name = "Button6";
            this.Button6.Size = new System.Drawing.Size(93, 20);
            this.Button6.TabIndex = 433;
            this.Button6.Text = "Total Stock";
            this.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button6.UseVisualStyleBackColor = false;
            // 
            // Button4
            // 
            this.Button4.BackColor = System.Drawing.Color.Purple;
            this.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Purple;
            this.Button4.FlatAppearance.BorderSize = 0;
            this.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple;
            this.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple;
            this.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button4.ForeColor = System.Drawing.Color.White;
            this.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button4.Location = new System.Drawing.Point(245, 7);
            this.Button4.Name = "Button4";
            this.Button4.Size = new System.Drawing.Size(299, 22);
            this.Button4.TabIndex = 432;
            this.Button4.Text = "Stock On Location/Godowns";
            this.Button4.UseVisualStyleBackColor = false;
            // 
            // Button3
            // 
            this.Button3.BackColor = System.Drawing.Color.Crimson;
            this.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Crimson;
            this.Button3.FlatAppearance.BorderSize = 0;
            this.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson;
            this.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson;
            this.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button3.ForeColor = System.Drawing.Color.White;
            this.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button3.Location = new System.Drawing.Point(7, 7);
            this.Button3.Name = "Button3";
            this.Button3.Size = new System.Drawing.Size(232, 22);
            this.Button3.TabIndex = 422;
            this.Button3.Text = "Stock On Branches";
            this.Button3.UseVisualStyleBackColor = false;
            // 
            // Button2
            // 
            this.Button2.BackColor = System.Drawing.Color.Crimson;
            this.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Crimson;
            this.Button2.FlatAppearance.BorderSize = 0;
            this.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson;
            this.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson;
            this.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button2.ForeColor = System.Drawing.Color.White;
            this.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button2.Location = new System.Drawing.Point(100, 226);
            this.Button2.Name = "Button2";
            this.Button2.Size = new System.Drawing.Size(139, 20);
            this.Button2.TabIndex = 421;
            this.Button2.Text = "0.000";
            this.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.Button2.UseVisualStyleBackColor = false;
            // 
            // Button1
            // 
            this.Button1.BackColor = System.Drawing.Color.Crimson;
            this.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Crimson;
            this.Button1.FlatAppearance.BorderSize = 0;
            this.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Crimson;
            this.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Crimson;
            this.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
            this.Button1.ForeColor = System.Drawing.Color.White;
            this.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button1.Location = new System.Drawing.Point(7, 226);
            this.Button1.Name = "Button1";
            this.Button1.Size = new System.Drawing.Size(93, 20);
            this.Button1.TabIndex = 420;
            this.Button1.Text = "Total Stock";
            this.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button1.UseVisualStyleBackColor = false;
            // 
            // StockLocationHeadDataGridView
            // 
            this.StockLocationHeadDataGridView.AllowUserToAddRows = false;
            this.StockLocationHeadDataGridView.AllowUserToDeleteRows = false;
            this.StockLocationHeadDataGridView.AutoGenerateColumns = false;
            this.StockLocationHeadDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
            this.StockLocationHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
            this.StockLocationHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.StockLocationHeadDataGridView.ColumnHeadersVisible = false;
            this.StockLocationHeadDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { this.DataGridViewTextBoxColumn7, this.DataGridViewTextBoxColumn8, this.DataGridViewTextBoxColumn9, this.LocationStkIN, this.LocationStkOUT });
            this.StockLocationHeadDataGridView.DataSource = this.StockLocationHeadBindingSource;
            DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control;
            DataGridViewCellStyle2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise;
            DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black;
            DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            this.StockLocationHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle2;
            this.StockLocationHeadDataGridView.Location = new System.Drawing.Point(245, 48);
            this.StockLocationHeadDataGridView.Name = "StockLocationHeadDataGridView";
            this.StockLocationHeadDataGridView.ReadOnly = true;
            this.StockLocationHeadDataGridView.RowHeadersVisible = false;
            this.StockLocationHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            this.StockLocationHeadDataGridView.Size = new System.Drawing.Size(299, 179);
            this.StockLocationHeadDataGridView.TabIndex = 428;
            // 
            // DataGridViewTextBoxColumn7
            // 
            this.DataGridViewTextBoxColumn7.DataPropertyName = "StockLocBranch";
            this.DataGridViewTextBoxColumn7.HeaderText = "Branch";
            this.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            this.DataGridViewTextBoxColumn7.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn8
            // 
            this.DataGridViewTextBoxColumn8.DataPropertyName = "StockLocationName";
            this.DataGridViewTextBoxColumn8.HeaderText = "Location";
            this.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            this.DataGridViewTextBoxColumn8.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn9
            // 
            this.DataGridViewTextBoxColumn9.DataPropertyName = "StockLocationQty";
            DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle3;
            this.DataGridViewTextBoxColumn9.HeaderText = "Qty";
            this.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            this.DataGridViewTextBoxColumn9.ReadOnly = true;
            this.DataGridViewTextBoxColumn9.Width = 80;
            // 
            // LocationStkIN
            // 
            this.LocationStkIN.DataPropertyName = "LocationStkIN";
            this.LocationStkIN.HeaderText = "LocationStkIN";
            this.LocationStkIN.Name = "LocationStkIN";
            this.LocationStkIN.ReadOnly = true;
            this.LocationStkIN.Visible = false;
            // 
            // LocationStkOUT
            // 
            this.LocationStkOUT.DataPropertyName = "LocationStkOUT";
            this.LocationStkOUT.HeaderText = "LocationStkOUT";
            this.LocationStkOUT.Name = "LocationStkOUT";
            this.LocationStkOUT.ReadOnly = true;
            this.LocationStkOUT.Visible = false;
            // 
            // StockLocationHeadBindingSource
            // 
            this.StockLocationHeadBindingSource.DataMember = "StockLocationHead";
            this.StockLocationHeadBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // BranchHeadTblDataGridView
            // 
            this.BranchHeadTblDataGridView.AllowUserToAddRows = false;
            this.BranchHeadTblDataGridView.AllowUserToDeleteRows = false;
            this.BranchHeadTblDataGridView.AutoGenerateColumns = false;
            this.BranchHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
            this.BranchHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
            this.BranchHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None;
            this.BranchHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.BranchHeadTblDataGridView.ColumnHeadersVisible = false;
            this.BranchHeadTblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { this.DataGridViewTextBoxColumn1, this.DataGridViewTextBoxColumn3, this.BranchStkIN, this.BranchStkOUT });
            this.BranchHeadTblDataGridView.DataSource = this.BranchHeadTblBindingSource;
            DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control;
            DataGridViewCellStyle4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Turquoise;
            DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black;
            DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            this.BranchHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle4;
            this.BranchHeadTblDataGridView.GridColor = System.Drawing.Color.LightGray;
            this.BranchHeadTblDataGridView.Location = new System.Drawing.Point(7, 48);
            this.BranchHeadTblDataGridView.Name = "BranchHeadTblDataGridView";
            this.BranchHeadTblDataGridView.ReadOnly = true;
            this.BranchHeadTblDataGridView.RowHeadersVisible = false;
            this.BranchHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            this.BranchHeadTblDataGridView.Size = new System.Drawing.Size(232, 179);
            this.BranchHeadTblDataGridView.TabIndex = 428;
            // 
            // DataGridViewTextBoxColumn1
            // 
            this.DataGridViewTextBoxColumn1.DataPropertyName = "BranchName";
            this.DataGridViewTextBoxColumn1.HeaderText = "BranchName";
            this.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            this.DataGridViewTextBoxColumn1.ReadOnly = true;
            this.DataGridViewTextBoxColumn1.Width = 120;
            // 
            // DataGridViewTextBoxColumn3
            // 
            this.DataGridViewTextBoxColumn3.DataPropertyName = "BranchQty";
            DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle5.Format = "N3";
            DataGridViewCellStyle5.NullValue = "0";
            this.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle5;
            this.DataGridViewTextBoxColumn3.HeaderText = "BranchQty";
            this.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            this.DataGridViewTextBoxColumn3.ReadOnly = true;
            this.DataGridViewTextBoxColumn3.Width = 90;
            // 
            // BranchStkIN
            // 
            this.BranchStkIN.DataPropertyName = "BranchStkIN";
            this.BranchStkIN.HeaderText = "BranchStkIN";
            this.BranchStkIN.Name = "BranchStkIN";
            this.BranchStkIN.ReadOnly = true;
            this.BranchStkIN.Visible = false;
            // 
            // BranchStkOUT
            // 
            this.BranchStkOUT.DataPropertyName = "BranchStkOUT";
            this.BranchStkOUT.HeaderText = "BranchStkOUT";
            this.BranchStkOUT.Name = "BranchStkOUT";
            this.BranchStkOUT.ReadOnly = true;
            this.BranchStkOUT.Visible = false;
            // 
            // BranchHeadTblBindingSource
            // 
            this.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl";
            this.BranchHeadTblBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // BatchHeadDataGridView
            // 
            this.BatchHeadDataGridView.AllowUserToAddRows = false;
            this.BatchHeadDataGridView.AllowUserToDeleteRows = false;
            this.BatchHeadDataGridView.AutoGenerateColumns = false;
            this.BatchHeadDataGridView.BackgroundColor = System.Drawing.SystemColors.Control;
            this.BatchHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None;
            this.BatchHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.BatchHeadDataGridView.ColumnHeadersVisible = false;
            this.BatchHeadDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] { this.DataGridViewTextBoxColumn10, this.DataGridViewTextBoxColumn11, this.DataGridViewTextBoxColumn12, this.DataGridViewTextBoxColumn21, this.BatchStkIN, this.BatchStkOUT });
            this.BatchHeadDataGridView.DataSource = this.BatchHeadBindingSource;
            DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control;
            DataGridViewCellStyle6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText;
            DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Turquoise;
            DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black;
            DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            this.BatchHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle6;
            this.BatchHeadDataGridView.Location = new System.Drawing.Point(7, 294);
            this.BatchHeadDataGridView.Name = "BatchHeadDataGridView";
            this.BatchHeadDataGridView.ReadOnly = true;
            this.BatchHeadDataGridView.RowHeadersVisible = false;
            this.BatchHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            this.BatchHeadDataGridView.Size = new System.Drawing.Size(385, 176);
            this.BatchHeadDataGridView.TabIndex = 431;
            // 
            // DataGridViewTextBoxColumn10
            // 
            this.DataGridViewTextBoxColumn10.DataPropertyName = "BatchCode";
            this.DataGridViewTextBoxColumn10.HeaderText = "Batch Code";
            this.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            this.DataGridViewTextBoxColumn10.ReadOnly = true;
            this.DataGridViewTextBoxColumn10.Width = 80;
            // 
            // DataGridViewTextBoxColumn11
            // 
            this.DataGridViewTextBoxColumn11.DataPropertyName = "BatchPackingDate";
            this.DataGridViewTextBoxColumn11.HeaderText = "Production DT";
            this.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            this.DataGridViewTextBoxColumn11.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn12
            // 
            this.DataGridViewTextBoxColumn12.DataPropertyName = "BatchExpiry";
            this.DataGridViewTextBoxColumn12.HeaderText = "Expiry DT";
            this.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            this.DataGridViewTextBoxColumn12.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn21
            // 
            this.DataGridViewTextBoxColumn21.DataPropertyName = "BatchAvailableQty";
            DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle7;
            this.DataGridViewTextBoxColumn21.HeaderText = "Qty";
            this.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            this.DataGridViewTextBoxColumn21.ReadOnly = true;
            this.DataGridViewTextBoxColumn21.Width = 80;
            // 
            // BatchStkIN
            // 
            this.BatchStkIN.DataPropertyName = "BatchStkIN";
            this.BatchStkIN.HeaderText = "BatchStkIN";
            this.BatchStkIN.Name = "BatchStkIN";
            this.BatchStkIN.ReadOnly = true;
            this.BatchStkIN.Visible = false;
            // 
            // BatchStkOUT
            // 
            this.BatchStkOUT.DataPropertyName = "BatchStkOUT";
            this.BatchStkOUT.HeaderText = "BatchStkOUT";
            this.BatchStkOUT.Name = "BatchStkOUT";
            this.BatchStkOUT.ReadOnly = true;
            this.BatchStkOUT.Visible = false;
            // 
            // BatchHeadBindingSource
            // 
            this.BatchHeadBindingSource.DataMember = "BatchHead";
            this.BatchHeadBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // BalLocationStk
            // 
            this.BalLocationStk.Location = new System.Drawing.Point(135, 82);
            this.BalLocationStk.Name = "BalLocationStk";
            this.BalLocationStk.Size = new System.Drawing.Size(75, 23);
            this.BalLocationStk.TabIndex = 431;
            this.BalLocationStk.Text = "BalLocationStk";
            this.BalLocationStk.UseVisualStyleBackColor = true;
            // 
            // StockLocOUT
            // 
            this.StockLocOUT.Location = new System.Drawing.Point(135, 53);
            this.StockLocOUT.Name = "StockLocOUT";
            this.StockLocOUT.Size = new System.Drawing.Size(75, 23);
            this.StockLocOUT.TabIndex = 430;
            this.StockLocOUT.Text = "StockLocOUT";
            this.StockLocOUT.UseVisualStyleBackColor = true;
            // 
            // stklocin
            // 
            this.stklocin.Location = new System.Drawing.Point(135, 24);
            this.stklocin.Name = "stklocin";
            this.stklocin.Size = new System.Drawing.Size(75, 23);
            this.stklocin.TabIndex = 429;
            this.stklocin.Text = "stkLocIN";
            this.stklocin.UseVisualStyleBackColor = true;
            // 
            // ComboBox1
            // 
            this.ComboBox1.DataSource = this.BranchHeadTblBindingSource;
            this.ComboBox1.DisplayMember = "BranchName";
            this.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.ComboBox1.FormattingEnabled = true;
            this.ComboBox1.Location = new System.Drawing.Point(18, 101);
            this.ComboBox1.Name = "ComboBox1";
            this.ComboBox1.Size = new System.Drawing.Size(75, 21);
            this.ComboBox1.TabIndex = 427;
            // 
            // BalanceBtn
            // 
            this.BalanceBtn.Location = new System.Drawing.Point(18, 72);
            this.BalanceBtn.Name = "BalanceBtn";
            this.BalanceBtn.Size = new System.Drawing.Size(75, 23);
            this.BalanceBtn.TabIndex = 426;
            this.BalanceBtn.Text = "bal stk";
            this.BalanceBtn.UseVisualStyleBackColor = true;
            // 
            // StockOut
            // 
            this.StockOut.Location = new System.Drawing.Point(18, 43);
            this.StockOut.Name = "StockOut";
            this.StockOut.Size = new System.Drawing.Size(75, 23);
            this.StockOut.TabIndex = 425;
            this.StockOut.Text = "StockOUT";
            this.StockOut.UseVisualStyleBackColor = true;
            // 
            // StkInBtn
            // 
            this.StkInBtn.Location = new System.Drawing.Point(18, 14);
            this.StkInBtn.Name = "StkInBtn";
            this.StkInBtn.Size = new System.Drawing.Size(75, 23);
            this.StkInBtn.TabIndex = 424;
            this.StkInBtn.Text = "StockIN";
            this.StkInBtn.UseVisualStyleBackColor = true;
            // 
            // OldDate
            // 
            this.OldDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.OldDate.Location = new System.Drawing.Point(18, 128);
            this.OldDate.Name = "OldDate";
            this.OldDate.Size = new System.Drawing.Size(119, 20);
            this.OldDate.TabIndex = 410;
            this.OldDate.Value = new System.DateTime(1753, 1, 1, 0, 0, 0, 0);
            // 
            // NewDate
            // 
            this.NewDate.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.NewDate.Location = new System.Drawing.Point(185, 128);
            this.NewDate.Name = "NewDate";
            this.NewDate.Size = new System.Drawing.Size(119, 20);
            this.NewDate.TabIndex = 411;
            // 
            // LoadBtn
            // 
            this.LoadBtn.BackColor = System.Drawing.Color.Teal;
            this.LoadBtn.FlatAppearance.BorderColor = System.Drawing.Color.Teal;
            this.LoadBtn.FlatAppearance.BorderSize = 0;
            this.LoadBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.LoadBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.LoadBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.LoadBtn.ForeColor = System.Drawing.Color.White;
            this.LoadBtn.Location = new System.Drawing.Point(365, 509);
            this.LoadBtn.Name = "LoadBtn";
            this.LoadBtn.Size = new System.Drawing.Size(253, 37);
            this.LoadBtn.TabIndex = 412;
            this.LoadBtn.Text = "Stock Enquiry (Branches, Locations, Batches)";
            this.LoadBtn.UseVisualStyleBackColor = false;
            // 
            // ItemHeadTblTableAdapter
            // 
            this.ItemHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // TableAdapterManager
            // 
            this.TableAdapterManager.AccountGroupHeadTableAdapter = null;
            this.TableAdapterManager.AccountUndersTblTableAdapter = null;
            this.TableAdapterManager.AccTBtblTableAdapter = null;
            this.TableAdapterManager.ActivityMonitor2TableAdapter = null;
            this.TableAdapterManager.AreaPartyTBLTableAdapter = null;
            this.TableAdapterManager.AttachDocTblTableAdapter = null;
            this.TableAdapterManager.BackupDataSetBeforeUpdate = false;
            this.TableAdapterManager.BarcodeImageTblTableAdapter = null;
            this.TableAdapterManager.BatchHeadTableAdapter = null;
            this.TableAdapterManager.BranchHeadTblTableAdapter = null;
            this.TableAdapterManager.BudgetAssignTableAdapter = null;
            this.TableAdapterManager.BudgetMainTableAdapter = null;
            this.TableAdapterManager.BVSettleTableAdapter = null;
            this.TableAdapterManager.CategoryHeadTableAdapter = null;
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
            this.TableAdapterManager.ItemDescriptionTableAdapter = null;
            this.TableAdapterManager.ItemGroupTblTableAdapter = null;
            this.TableAdapterManager.ItemHeadSettingsTableAdapter = null;
            this.TableAdapterManager.ItemHeadTblTableAdapter = ItemHeadTblTableAdapter;
            this.TableAdapterManager.LedgerAllMainTableAdapter = null;
            this.TableAdapterManager.LedgerHeadTblTableAdapter = null;
            this.TableAdapterManager.LedgerMainTBLTableAdapter = null;
            this.TableAdapterManager.LedgerVoucherTBLTableAdapter = null;
            this.TableAdapterManager.ManufacturerTblTableAdapter = null;
            this.TableAdapterManager.NotesTBLTableAdapter = null;
            this.TableAdapterManager.PayRollTableAdapter = null;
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
            this.TableAdapterManager.StockLocationHeadTableAdapter = null;
            this.TableAdapterManager.TaxCategoryHeadTableAdapter = null;
            this.TableAdapterManager.TaxHeadTblTableAdapter = null;
            this.TableAdapterManager.TaxSummaryTBLTableAdapter = null;
            this.TableAdapterManager.TransactionSingleTBLTableAdapter = null;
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
            // 
            // BranchHeadTblTableAdapter
            // 
            this.BranchHeadTblTableAdapter.ClearBeforeFill = true;
            // 
            // StockLocationHeadTableAdapter
            // 
            this.StockLocationHeadTableAdapter.ClearBeforeFill = true;
            // 
            // BatchHeadTableAdapter
            // 
            this.BatchHeadTableAdapter.ClearBeforeFill = true;
            // 
            // BatchStkinbtn
            // 
            this.BatchStkinbtn.Location = new System.Drawing.Point(229, 24);
            this.BatchStkinbtn.Name = "BatchStkinbtn";
            this.BatchStkinbtn.Size = new System.Drawing.Size(75, 23);
            this.BatchStkinbtn.TabIndex = 432;
            this.BatchStkinbtn.Text = "BatchStkin";
            this.BatchStkinbtn.UseVisualStyleBackColor = true;
            // 
            // BatchStkOOUT
            // 
            this.BatchStkOOUT.Location = new System.Drawing.Point(229, 53);
            this.BatchStkOOUT.Name = "BatchStkOOUT";
            this.BatchStkOOUT.Size = new System.Drawing.Size(75, 23);
            this.BatchStkOOUT.TabIndex = 433;
            this.BatchStkOOUT.Text = "BatchStkOOUT";
            this.BatchStkOOUT.UseVisualStyleBackColor = true;
            // 
            // BalBatch
            // 
            this.BalBatch.Location = new System.Drawing.Point(229, 82);
            this.BalBatch.Name = "BalBatch";
            this.BalBatch.Size = new System.Drawing.Size(75, 23);
            this.BalBatch.TabIndex = 434;
            this.BalBatch.Text = "BalBatch";
            this.BalBatch.UseVisualStyleBackColor = true;
            // 
            // Panel1
            // 
            this.Panel1.Controls.Add(this.Label1);
            this.Panel1.Controls.Add(this.balstk2);
            this.Panel1.Controls.Add(this.stockout2);
            this.Panel1.Controls.Add(this.stockin2);
            this.Panel1.Controls.Add(this.BalBatch);
            this.Panel1.Controls.Add(this.NewDate);
            this.Panel1.Controls.Add(this.BatchStkOOUT);
            this.Panel1.Controls.Add(this.OldDate);
            this.Panel1.Controls.Add(this.BatchStkinbtn);
            this.Panel1.Controls.Add(this.BalLocationStk);
            this.Panel1.Controls.Add(this.StockLocOUT);
            this.Panel1.Controls.Add(this.stklocin);
            this.Panel1.Controls.Add(this.ComboBox1);
            this.Panel1.Controls.Add(this.BalanceBtn);
            this.Panel1.Controls.Add(this.StockOut);
            this.Panel1.Controls.Add(this.StkInBtn);
            this.Panel1.Location = new System.Drawing.Point(1256, 123);
            this.Panel1.Name = "Panel1";
            this.Panel1.Size = new System.Drawing.Size(27, 12);
            this.Panel1.TabIndex = 435;
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Location = new System.Drawing.Point(15, 181);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(12, 13);
            this.Label1.TabIndex = 440;
            this.Label1.Text = "z";
            // 
            // balstk2
            // 
            this.balstk2.Location = new System.Drawing.Point(58, 248);
            this.balstk2.Name = "balstk2";
            this.balstk2.Size = new System.Drawing.Size(75, 23);
            this.balstk2.TabIndex = 437;
            this.balstk2.Text = "bal stk";
            this.balstk2.UseVisualStyleBackColor = true;
            // 
            // stockout2
            // 
            this.stockout2.Location = new System.Drawing.Point(58, 219);
            this.stockout2.Name = "stockout2";
            this.stockout2.Size = new System.Drawing.Size(75, 23);
            this.stockout2.TabIndex = 436;
            this.stockout2.Text = "StockOUT";
            this.stockout2.UseVisualStyleBackColor = true;
            // 
            // stockin2
            // 
            this.stockin2.Location = new System.Drawing.Point(58, 190);
            this.stockin2.Name = "stockin2";
            this.stockin2.Size = new System.Drawing.Size(75, 23);
            this.stockin2.TabIndex = 435;
            this.stockin2.Text = "StockIN";
            this.stockin2.UseVisualStyleBackColor = true;
            // 
            // FillByBatchItemCodeToolStrip
            // 
            this.FillByBatchItemCodeToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { this.BatchItemCodeToolStripLabel, this.BatchItemCodeToolStripTextBox, this.FillByBatchItemCodeToolStripButton });
            this.FillByBatchItemCodeToolStrip.Location = new System.Drawing.Point(0, 0);
            this.FillByBatchItemCodeToolStrip.Name = "FillByBatchItemCodeToolStrip";
            this.FillByBatchItemCodeToolStrip.Size = new System.Drawing.Size(1398, 25);
            this.FillByBatchItemCodeToolStrip.TabIndex = 436;
            this.FillByBatchItemCodeToolStrip.Text = "FillByBatchItemCodeToolStrip";
            this.FillByBatchItemCodeToolStrip.Visible = false;
            // 
            // BatchItemCodeToolStripLabel
            // 
            this.BatchItemCodeToolStripLabel.Name = "BatchItemCodeToolStripLabel";
            this.BatchItemCodeToolStripLabel.Size = new System.Drawing.Size(92, 22);
            this.BatchItemCodeToolStripLabel.Text = "BatchItemCode:";
            // 
            // BatchItemCodeToolStripTextBox
            // 
            this.BatchItemCodeToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9f);
            this.BatchItemCodeToolStripTextBox.Name = "BatchItemCodeToolStripTextBox";
            this.BatchItemCodeToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByBatchItemCodeToolStripButton
            // 
            this.FillByBatchItemCodeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByBatchItemCodeToolStripButton.Name = "FillByBatchItemCodeToolStripButton";
            this.FillByBatchItemCodeToolStripButton.Size = new System.Drawing.Size(121, 22);
            this.FillByBatchItemCodeToolStripButton.Text = "FillByBatchItemCode";
            // 
            // Button21
            // 
            this.Button21.BackColor = System.Drawing.Color.Teal;
            this.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button21.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.Button21.FlatAppearance.BorderSize = 0;
            this.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button21.Font = new System.Drawing.Font("Arial", 14.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.Button21.ForeColor = System.Drawing.Color.White;
            this.Button21.Location = new System.Drawing.Point(1099, 0);
            this.Button21.Name = "Button21";
            this.Button21.Size = new System.Drawing.Size(94, 33);
            this.Button21.TabIndex = 41;
            this.Button21.Text = "X";
            this.Button21.UseVisualStyleBackColor = false;
            // 
            // RectangleShape2
            // 
            this.RectangleShape2.BackColor = System.Drawing.Color.Transparent;
            this.RectangleShape2.BorderColor = System.Drawing.Color.Teal;
            this.RectangleShape2.BorderWidth = 6;
            this.RectangleShape2.Location = new System.Drawing.Point(1282, 292);
            this.RectangleShape2.Name = "RectangleShape2";
            this.RectangleShape2.Size = new System.Drawing.Size(49, 18);
            // 
            // ShapeContainer1
            // 
            this.ShapeContainer1.Location = new System.Drawing.Point(0, 0);
            this.ShapeContainer1.Margin = new System.Windows.Forms.Padding(0);
            this.ShapeContainer1.Name = "ShapeContainer1";
            this.ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] { this.RectangleShape2 });
            this.ShapeContainer1.Size = new System.Drawing.Size(1194, 560);
            this.ShapeContainer1.TabIndex = 438;
            this.ShapeContainer1.TabStop = false;
            // 
            // Timer1
            // 
            this.Timer1.Interval = 500;
            // 
            // Button22
            // 
            this.Button22.BackColor = System.Drawing.Color.Teal;
            this.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Teal;
            this.Button22.FlatAppearance.BorderSize = 0;
            this.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button22.ForeColor = System.Drawing.Color.White;
            this.Button22.Location = new System.Drawing.Point(12, 509);
            this.Button22.Name = "Button22";
            this.Button22.Size = new System.Drawing.Size(352, 37);
            this.Button22.TabIndex = 439;
            this.Button22.Text = "Stock Enquiry (Branches)";
            this.Button22.UseVisualStyleBackColor = false;
            // 
            // MoveLbl
            // 
            this.MoveLbl.BackColor = System.Drawing.Color.Teal;
            this.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top;
            this.MoveLbl.Font = new System.Drawing.Font("Microsoft Sans Serif", 12f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.MoveLbl.ForeColor = System.Drawing.Color.White;
            this.MoveLbl.Location = new System.Drawing.Point(0, 0);
            this.MoveLbl.Name = "MoveLbl";
            this.MoveLbl.Size = new System.Drawing.Size(1194, 33);
            this.MoveLbl.TabIndex = 444;
            this.MoveLbl.Text = "  Stock Enquiry";
            this.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // newpermission
            // 
            this.newpermission.Location = new System.Drawing.Point(570, 582);
            this.newpermission.Name = "newpermission";
            this.newpermission.Size = new System.Drawing.Size(100, 20);
            this.newpermission.TabIndex = 445;
            // 
            // PermissionTimer
            // 
            this.PermissionTimer.Enabled = true;
            this.PermissionTimer.Interval = 500;
            // 
            // ShowCostCtrG
            // 
            this.ShowCostCtrG.Location = new System.Drawing.Point(1255, 458);
            this.ShowCostCtrG.Name = "ShowCostCtrG";
            this.ShowCostCtrG.Size = new System.Drawing.Size(71, 20);
            this.ShowCostCtrG.TabIndex = 489;
            // 
            // ShowCostTxt
            // 
            this.ShowCostTxt.Location = new System.Drawing.Point(1256, 429);
            this.ShowCostTxt.Name = "ShowCostTxt";
            this.ShowCostTxt.Size = new System.Drawing.Size(71, 20);
            this.ShowCostTxt.TabIndex = 488;
            // 
            // ViewTxt
            // 
            this.ViewTxt.Location = new System.Drawing.Point(1256, 400);
            this.ViewTxt.Name = "ViewTxt";
            this.ViewTxt.Size = new System.Drawing.Size(71, 20);
            this.ViewTxt.TabIndex = 490;
            // 
            // ShowCostTimer
            // 
            this.ShowCostTimer.Interval = 3000;
            // 
            // DataGridViewTextBoxColumn2
            // 
            this.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            this.DataGridViewTextBoxColumn2.DataPropertyName = "ItemName";
            this.DataGridViewTextBoxColumn2.HeaderText = "Item Name";
            this.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            this.DataGridViewTextBoxColumn2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn4
            // 
            this.DataGridViewTextBoxColumn4.DataPropertyName = "ItemCode";
            this.DataGridViewTextBoxColumn4.HeaderText = "Item Code";
            this.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            this.DataGridViewTextBoxColumn4.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn5
            // 
            this.DataGridViewTextBoxColumn5.DataPropertyName = "ItemBarcode";
            this.DataGridViewTextBoxColumn5.HeaderText = "Barcode";
            this.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            this.DataGridViewTextBoxColumn5.ReadOnly = true;
            // 
            // ItemCostRate
            // 
            this.ItemCostRate.DataPropertyName = "ItemCostRate";
            DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle8.Format = "N2";
            DataGridViewCellStyle8.NullValue = null;
            this.ItemCostRate.DefaultCellStyle = DataGridViewCellStyle8;
            this.ItemCostRate.HeaderText = "Cost";
            this.ItemCostRate.Name = "ItemCostRate";
            this.ItemCostRate.ReadOnly = true;
            // 
            // ItemSaleRate
            // 
            this.ItemSaleRate.DataPropertyName = "ItemSaleRate";
            DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            DataGridViewCellStyle9.Format = "N2";
            DataGridViewCellStyle9.NullValue = null;
            this.ItemSaleRate.DefaultCellStyle = DataGridViewCellStyle9;
            this.ItemSaleRate.HeaderText = "Retail";
            this.ItemSaleRate.Name = "ItemSaleRate";
            this.ItemSaleRate.ReadOnly = true;
            // 
            // QuickItemSearch
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(1194, 560);
            this.Controls.Add(this.ViewTxt);
            this.Controls.Add(this.ShowCostCtrG);
            this.Controls.Add(this.ShowCostTxt);
            this.Controls.Add(this.newpermission);
            this.Controls.Add(this.Button21);
            this.Controls.Add(this.MoveLbl);
            this.Controls.Add(this.Panel1);
            this.Controls.Add(this.Button22);
            this.Controls.Add(this.summarypnl);
            this.Controls.Add(this.LoadBtn);
            this.Controls.Add(this.serchbtn);
            this.Controls.Add(this.Button14);
            this.Controls.Add(this.ItemSearchModeComboBox);
            this.Controls.Add(this.SearchText2);
            this.Controls.Add(this.ItemHeadTblDataGridView);
            this.Controls.Add(this.FillByBatchItemCodeToolStrip);
            this.Controls.Add(this.FillByItemCodeSmartToolStrip);
            this.Controls.Add(this.FillByItemBarcodeSmartToolStrip);
            this.Controls.Add(this.FillByItemNameToolStrip);
            this.Controls.Add(this.ItemHeadTblBindingNavigator);
            this.Controls.Add(this.ShapeContainer1);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            this.KeyPreview = true;
            this.Name = "QuickItemSearch";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "QuickItemSearch";
            ((System.ComponentModel.ISupportInitialize)(this.ItemHeadTblBindingNavigator)).EndInit();
            this.ItemHeadTblBindingNavigator.ResumeLayout(false);
            this.ItemHeadTblBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ItemHeadTblBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ItemHeadTblDataGridView)).EndInit();
            this.FillByItemNameToolStrip.ResumeLayout(false);
            this.FillByItemNameToolStrip.PerformLayout();
            this.FillByItemCodeSmartToolStrip.ResumeLayout(false);
            this.FillByItemCodeSmartToolStrip.PerformLayout();
            this.FillByItemBarcodeSmartToolStrip.ResumeLayout(false);
            this.FillByItemBarcodeSmartToolStrip.PerformLayout();
            this.summarypnl.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ItemImagePictureBox1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.StockLocationHeadDataGridView)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.StockLocationHeadBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BranchHeadTblDataGridView)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BranchHeadTblBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BatchHeadDataGridView)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.BatchHeadBindingSource)).EndInit();
            this.Panel1.ResumeLayout(false);
            this.Panel1.PerformLayout();
            this.FillByBatchItemCodeToolStrip.ResumeLayout(false);
            this.FillByBatchItemCodeToolStrip.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
