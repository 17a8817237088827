using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;
using System;
using System.Data;
using System.Diagnostics;
using System.Diagnostics.CodeAnalysis;
using System.Drawing;
using System.Windows.Forms;

namespace DordaFen
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class GroupItemFrm : System.Windows.Forms.Form
	{
		
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(GroupItemFrm));
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle3 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle7 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle8 = new System.Windows.Forms.DataGridViewCellStyle();
            System.Windows.Forms.DataGridViewCellStyle dataGridViewCellStyle9 = new System.Windows.Forms.DataGridViewCellStyle();
            this.DordaFenDBDataSet = new DordaFenDBDataSet();
            this.ItemGroupTblBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.ItemGroupTblTableAdapter = new DordaFenDBDataSetTableAdapters.ItemGroupTblTableAdapter();
            this.TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
            this.ItemGroupTblBindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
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
            this.ItemGroupTblBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
            this.ItemGroupTblDataGridView = new System.Windows.Forms.DataGridView();
            this.DataGridViewTextBoxColumn341 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn342 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn343 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn344 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn345 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn346 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn347 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.DataGridViewTextBoxColumn348 = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.Button5 = new System.Windows.Forms.Button();
            this.totalcosttxt = new System.Windows.Forms.TextBox();
            this.Button3 = new System.Windows.Forms.Button();
            this.RadioButton2 = new System.Windows.Forms.RadioButton();
            this.RadioButton1 = new System.Windows.Forms.RadioButton();
            this.GroupQtyText = new System.Windows.Forms.TextBox();
            this.AddGroup = new System.Windows.Forms.Button();
            this.ItemCode = new System.Windows.Forms.Label();
            this.FillByCodeToolStrip = new System.Windows.Forms.ToolStrip();
            this.GPItemCodeToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            this.GPItemCodeToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            this.FillByCodeToolStripButton = new System.Windows.Forms.ToolStripButton();
            this.FillByBPMainItemCodeToolStrip = new System.Windows.Forms.ToolStrip();
            this.BPMainItemCodeToolStripLabel = new System.Windows.Forms.ToolStripLabel();
            this.BPMainItemCodeToolStripTextBox = new System.Windows.Forms.ToolStripTextBox();
            this.FillByBPMainItemCodeToolStripButton = new System.Windows.Forms.ToolStripButton();
            this.Timer1 = new System.Windows.Forms.Timer(this.components);
            this.SearchSelection = new System.Windows.Forms.Label();
            this.CClossBTN = new System.Windows.Forms.Button();
            this.MovLbl = new System.Windows.Forms.Label();
            this.RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
            this.ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
            ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ItemGroupTblBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ItemGroupTblBindingNavigator)).BeginInit();
            this.ItemGroupTblBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ItemGroupTblDataGridView)).BeginInit();
            this.FillByCodeToolStrip.SuspendLayout();
            this.FillByBPMainItemCodeToolStrip.SuspendLayout();
            this.SuspendLayout();
            // 
            // DordaFenDBDataSet
            // 
            this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            this.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // ItemGroupTblBindingSource
            // 
            this.ItemGroupTblBindingSource.DataMember = "ItemGroupTbl";
            this.ItemGroupTblBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // ItemGroupTblTableAdapter
            // 
            this.ItemGroupTblTableAdapter.ClearBeforeFill = true;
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
            this.TableAdapterManager.ItemGroupTblTableAdapter = this.ItemGroupTblTableAdapter;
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
            this.TableAdapterManager.TransactionSingleTBLTableAdapter = null;
            this.TableAdapterManager.TransactionsTBLTableAdapter = null;
            this.TableAdapterManager.TransactioRpdWidthTableAdapter = null;
            this.TableAdapterManager.UnitConvertionHeadTableAdapter = null;
            this.TableAdapterManager.UnitTblTableAdapter = null;
            this.TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            this.TableAdapterManager.UserAcc2TableAdapter = null;
            this.TableAdapterManager.UsrPrmissTableAdapter = null;
            this.TableAdapterManager.VCRefHeadTableAdapter = null;
            this.TableAdapterManager.VoucherNamesTBLTableAdapter = null;
            this.TableAdapterManager.VoucherSettingTBLTableAdapter = null;
            this.TableAdapterManager.ZPOSReportTableAdapter = null;
            // 
            // ItemGroupTblBindingNavigator
            // 
            this.ItemGroupTblBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
            this.ItemGroupTblBindingNavigator.BindingSource = this.ItemGroupTblBindingSource;
            this.ItemGroupTblBindingNavigator.CountItem = this.BindingNavigatorCountItem;
            this.ItemGroupTblBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
            this.ItemGroupTblBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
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
            this.ItemGroupTblBindingNavigatorSaveItem});
            this.ItemGroupTblBindingNavigator.Location = new System.Drawing.Point(0, 0);
            this.ItemGroupTblBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
            this.ItemGroupTblBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
            this.ItemGroupTblBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
            this.ItemGroupTblBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
            this.ItemGroupTblBindingNavigator.Name = "ItemGroupTblBindingNavigator";
            this.ItemGroupTblBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
            this.ItemGroupTblBindingNavigator.Size = new System.Drawing.Size(764, 25);
            this.ItemGroupTblBindingNavigator.TabIndex = 0;
            this.ItemGroupTblBindingNavigator.Text = "BindingNavigator1";
            this.ItemGroupTblBindingNavigator.Visible = false;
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
            // ItemGroupTblBindingNavigatorSaveItem
            // 
            this.ItemGroupTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.ItemGroupTblBindingNavigatorSaveItem.Image = ((System.Drawing.Image)(resources.GetObject("ItemGroupTblBindingNavigatorSaveItem.Image")));
            this.ItemGroupTblBindingNavigatorSaveItem.Name = "ItemGroupTblBindingNavigatorSaveItem";
            this.ItemGroupTblBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            this.ItemGroupTblBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // ItemGroupTblDataGridView
            // 
            this.ItemGroupTblDataGridView.AllowUserToAddRows = false;
            this.ItemGroupTblDataGridView.AllowUserToDeleteRows = false;
            this.ItemGroupTblDataGridView.AutoGenerateColumns = false;
            this.ItemGroupTblDataGridView.BackgroundColor = System.Drawing.Color.White;
            this.ItemGroupTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.ItemGroupTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal;
            this.ItemGroupTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
            this.ItemGroupTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.ItemGroupTblDataGridView.ColumnHeadersVisible = false;
            this.ItemGroupTblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn341,
            this.DataGridViewTextBoxColumn342,
            this.DataGridViewTextBoxColumn343,
            this.DataGridViewTextBoxColumn344,
            this.DataGridViewTextBoxColumn345,
            this.DataGridViewTextBoxColumn346,
            this.DataGridViewTextBoxColumn347,
            this.DataGridViewTextBoxColumn348});
            this.ItemGroupTblDataGridView.DataSource = this.ItemGroupTblBindingSource;
            dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft;
            dataGridViewCellStyle3.BackColor = System.Drawing.Color.White;
            dataGridViewCellStyle3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            dataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText;
            dataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White;
            dataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black;
            dataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.False;
            this.ItemGroupTblDataGridView.DefaultCellStyle = dataGridViewCellStyle3;
            this.ItemGroupTblDataGridView.Location = new System.Drawing.Point(12, 74);
            this.ItemGroupTblDataGridView.Name = "ItemGroupTblDataGridView";
            this.ItemGroupTblDataGridView.ReadOnly = true;
            this.ItemGroupTblDataGridView.RowHeadersVisible = false;
            this.ItemGroupTblDataGridView.RowHeadersWidth = 51;
            this.ItemGroupTblDataGridView.RowTemplate.Height = 30;
            this.ItemGroupTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect;
            this.ItemGroupTblDataGridView.Size = new System.Drawing.Size(628, 327);
            this.ItemGroupTblDataGridView.TabIndex = 1;
            // 
            // DataGridViewTextBoxColumn341
            // 
            this.DataGridViewTextBoxColumn341.DataPropertyName = "GRPID";
            this.DataGridViewTextBoxColumn341.HeaderText = "GRPID";
            this.DataGridViewTextBoxColumn341.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn341.Name = "DataGridViewTextBoxColumn341";
            this.DataGridViewTextBoxColumn341.ReadOnly = true;
            this.DataGridViewTextBoxColumn341.Visible = false;
            this.DataGridViewTextBoxColumn341.Width = 125;
            // 
            // DataGridViewTextBoxColumn342
            // 
            this.DataGridViewTextBoxColumn342.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            this.DataGridViewTextBoxColumn342.DataPropertyName = "GPItemName";
            this.DataGridViewTextBoxColumn342.HeaderText = "ItemName";
            this.DataGridViewTextBoxColumn342.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn342.Name = "DataGridViewTextBoxColumn342";
            this.DataGridViewTextBoxColumn342.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn343
            // 
            this.DataGridViewTextBoxColumn343.DataPropertyName = "GPItemCode";
            this.DataGridViewTextBoxColumn343.HeaderText = "ItemCode";
            this.DataGridViewTextBoxColumn343.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn343.Name = "DataGridViewTextBoxColumn343";
            this.DataGridViewTextBoxColumn343.ReadOnly = true;
            this.DataGridViewTextBoxColumn343.Width = 200;
            // 
            // DataGridViewTextBoxColumn344
            // 
            this.DataGridViewTextBoxColumn344.DataPropertyName = "GPQty";
            dataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            dataGridViewCellStyle7.Format = "n2";
            this.DataGridViewTextBoxColumn344.DefaultCellStyle = dataGridViewCellStyle7;
            this.DataGridViewTextBoxColumn344.HeaderText = "Qty";
            this.DataGridViewTextBoxColumn344.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn344.Name = "DataGridViewTextBoxColumn344";
            this.DataGridViewTextBoxColumn344.ReadOnly = true;
            this.DataGridViewTextBoxColumn344.Width = 60;
            // 
            // DataGridViewTextBoxColumn345
            // 
            this.DataGridViewTextBoxColumn345.DataPropertyName = "GPUnit";
            this.DataGridViewTextBoxColumn345.HeaderText = "Unit";
            this.DataGridViewTextBoxColumn345.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn345.Name = "DataGridViewTextBoxColumn345";
            this.DataGridViewTextBoxColumn345.ReadOnly = true;
            this.DataGridViewTextBoxColumn345.Visible = false;
            this.DataGridViewTextBoxColumn345.Width = 65;
            // 
            // DataGridViewTextBoxColumn346
            // 
            this.DataGridViewTextBoxColumn346.DataPropertyName = "GPRate";
            dataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.DataGridViewTextBoxColumn346.DefaultCellStyle = dataGridViewCellStyle8;
            this.DataGridViewTextBoxColumn346.HeaderText = "Rate";
            this.DataGridViewTextBoxColumn346.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn346.Name = "DataGridViewTextBoxColumn346";
            this.DataGridViewTextBoxColumn346.ReadOnly = true;
            this.DataGridViewTextBoxColumn346.Visible = false;
            this.DataGridViewTextBoxColumn346.Width = 65;
            // 
            // DataGridViewTextBoxColumn347
            // 
            this.DataGridViewTextBoxColumn347.DataPropertyName = "BPMainItemCode";
            this.DataGridViewTextBoxColumn347.HeaderText = "BPMainItemCode";
            this.DataGridViewTextBoxColumn347.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn347.Name = "DataGridViewTextBoxColumn347";
            this.DataGridViewTextBoxColumn347.ReadOnly = true;
            this.DataGridViewTextBoxColumn347.Visible = false;
            this.DataGridViewTextBoxColumn347.Width = 125;
            // 
            // DataGridViewTextBoxColumn348
            // 
            this.DataGridViewTextBoxColumn348.DataPropertyName = "TotalRate";
            dataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight;
            this.DataGridViewTextBoxColumn348.DefaultCellStyle = dataGridViewCellStyle9;
            this.DataGridViewTextBoxColumn348.HeaderText = "TotalRate";
            this.DataGridViewTextBoxColumn348.MinimumWidth = 6;
            this.DataGridViewTextBoxColumn348.Name = "DataGridViewTextBoxColumn348";
            this.DataGridViewTextBoxColumn348.ReadOnly = true;
            this.DataGridViewTextBoxColumn348.Visible = false;
            this.DataGridViewTextBoxColumn348.Width = 80;
            // 
            // Button5
            // 
            this.Button5.BackColor = System.Drawing.Color.Teal;
            this.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button5.FlatAppearance.BorderSize = 0;
            this.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Button5.ForeColor = System.Drawing.Color.White;
            this.Button5.Location = new System.Drawing.Point(752, 184);
            this.Button5.Name = "Button5";
            this.Button5.Size = new System.Drawing.Size(74, 20);
            this.Button5.TabIndex = 22256;
            this.Button5.Text = "Total Cost";
            this.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button5.UseVisualStyleBackColor = false;
            // 
            // totalcosttxt
            // 
            this.totalcosttxt.Enabled = false;
            this.totalcosttxt.Location = new System.Drawing.Point(826, 184);
            this.totalcosttxt.Name = "totalcosttxt";
            this.totalcosttxt.Size = new System.Drawing.Size(110, 20);
            this.totalcosttxt.TabIndex = 22255;
            this.totalcosttxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            // 
            // Button3
            // 
            this.Button3.BackColor = System.Drawing.Color.Teal;
            this.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.Button3.FlatAppearance.BorderSize = 0;
            this.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button3.ForeColor = System.Drawing.Color.White;
            this.Button3.Location = new System.Drawing.Point(247, 482);
            this.Button3.Name = "Button3";
            this.Button3.Size = new System.Drawing.Size(170, 20);
            this.Button3.TabIndex = 22254;
            this.Button3.Text = "Qty";
            this.Button3.UseVisualStyleBackColor = false;
            // 
            // RadioButton2
            // 
            this.RadioButton2.AutoSize = true;
            this.RadioButton2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RadioButton2.Location = new System.Drawing.Point(178, 447);
            this.RadioButton2.Name = "RadioButton2";
            this.RadioButton2.Size = new System.Drawing.Size(301, 20);
            this.RadioButton2.TabIndex = 22253;
            this.RadioButton2.Text = "Main item included amount and sub items zero.";
            this.RadioButton2.UseVisualStyleBackColor = true;
            // 
            // RadioButton1
            // 
            this.RadioButton1.AutoSize = true;
            this.RadioButton1.Checked = true;
            this.RadioButton1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RadioButton1.Location = new System.Drawing.Point(178, 421);
            this.RadioButton1.Name = "RadioButton1";
            this.RadioButton1.Size = new System.Drawing.Size(303, 20);
            this.RadioButton1.TabIndex = 22252;
            this.RadioButton1.TabStop = true;
            this.RadioButton1.Text = "Sub items included amount and Main item zero.";
            this.RadioButton1.UseVisualStyleBackColor = true;
            // 
            // GroupQtyText
            // 
            this.GroupQtyText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.GroupQtyText.Font = new System.Drawing.Font("Microsoft Sans Serif", 18F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.GroupQtyText.Location = new System.Drawing.Point(247, 502);
            this.GroupQtyText.Name = "GroupQtyText";
            this.GroupQtyText.Size = new System.Drawing.Size(170, 35);
            this.GroupQtyText.TabIndex = 22251;
            this.GroupQtyText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // AddGroup
            // 
            this.AddGroup.BackColor = System.Drawing.Color.Teal;
            this.AddGroup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.AddGroup.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.AddGroup.FlatAppearance.BorderSize = 0;
            this.AddGroup.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
            this.AddGroup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.AddGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.AddGroup.ForeColor = System.Drawing.Color.White;
            this.AddGroup.Location = new System.Drawing.Point(182, 552);
            this.AddGroup.Name = "AddGroup";
            this.AddGroup.Size = new System.Drawing.Size(301, 35);
            this.AddGroup.TabIndex = 22250;
            this.AddGroup.Text = "Add";
            this.AddGroup.UseVisualStyleBackColor = false;
            // 
            // ItemCode
            // 
            this.ItemCode.AutoSize = true;
            this.ItemCode.Location = new System.Drawing.Point(15, 47);
            this.ItemCode.Name = "ItemCode";
            this.ItemCode.Size = new System.Drawing.Size(13, 13);
            this.ItemCode.TabIndex = 22257;
            this.ItemCode.Text = "..";
            // 
            // FillByCodeToolStrip
            // 
            this.FillByCodeToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.GPItemCodeToolStripLabel,
            this.GPItemCodeToolStripTextBox,
            this.FillByCodeToolStripButton});
            this.FillByCodeToolStrip.Location = new System.Drawing.Point(0, 0);
            this.FillByCodeToolStrip.Name = "FillByCodeToolStrip";
            this.FillByCodeToolStrip.Size = new System.Drawing.Size(764, 25);
            this.FillByCodeToolStrip.TabIndex = 22258;
            this.FillByCodeToolStrip.Text = "FillByCodeToolStrip";
            this.FillByCodeToolStrip.Visible = false;
            // 
            // GPItemCodeToolStripLabel
            // 
            this.GPItemCodeToolStripLabel.Name = "GPItemCodeToolStripLabel";
            this.GPItemCodeToolStripLabel.Size = new System.Drawing.Size(77, 22);
            this.GPItemCodeToolStripLabel.Text = "GPItemCode:";
            // 
            // GPItemCodeToolStripTextBox
            // 
            this.GPItemCodeToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
            this.GPItemCodeToolStripTextBox.Name = "GPItemCodeToolStripTextBox";
            this.GPItemCodeToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByCodeToolStripButton
            // 
            this.FillByCodeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByCodeToolStripButton.Name = "FillByCodeToolStripButton";
            this.FillByCodeToolStripButton.Size = new System.Drawing.Size(67, 22);
            this.FillByCodeToolStripButton.Text = "FillByCode";
            // 
            // FillByBPMainItemCodeToolStrip
            // 
            this.FillByBPMainItemCodeToolStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.BPMainItemCodeToolStripLabel,
            this.BPMainItemCodeToolStripTextBox,
            this.FillByBPMainItemCodeToolStripButton});
            this.FillByBPMainItemCodeToolStrip.Location = new System.Drawing.Point(0, 0);
            this.FillByBPMainItemCodeToolStrip.Name = "FillByBPMainItemCodeToolStrip";
            this.FillByBPMainItemCodeToolStrip.Size = new System.Drawing.Size(649, 25);
            this.FillByBPMainItemCodeToolStrip.TabIndex = 22260;
            this.FillByBPMainItemCodeToolStrip.Text = "FillByBPMainItemCodeToolStrip";
            this.FillByBPMainItemCodeToolStrip.Visible = false;
            // 
            // BPMainItemCodeToolStripLabel
            // 
            this.BPMainItemCodeToolStripLabel.Name = "BPMainItemCodeToolStripLabel";
            this.BPMainItemCodeToolStripLabel.Size = new System.Drawing.Size(103, 22);
            this.BPMainItemCodeToolStripLabel.Text = "BPMainItemCode:";
            // 
            // BPMainItemCodeToolStripTextBox
            // 
            this.BPMainItemCodeToolStripTextBox.Font = new System.Drawing.Font("Segoe UI", 9F);
            this.BPMainItemCodeToolStripTextBox.Name = "BPMainItemCodeToolStripTextBox";
            this.BPMainItemCodeToolStripTextBox.Size = new System.Drawing.Size(100, 25);
            // 
            // FillByBPMainItemCodeToolStripButton
            // 
            this.FillByBPMainItemCodeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text;
            this.FillByBPMainItemCodeToolStripButton.Name = "FillByBPMainItemCodeToolStripButton";
            this.FillByBPMainItemCodeToolStripButton.Size = new System.Drawing.Size(132, 22);
            this.FillByBPMainItemCodeToolStripButton.Text = "FillByBPMainItemCode";
            // 
            // Timer1
            // 
            this.Timer1.Interval = 500;
            // 
            // SearchSelection
            // 
            this.SearchSelection.AutoSize = true;
            this.SearchSelection.Location = new System.Drawing.Point(765, 225);
            this.SearchSelection.Name = "SearchSelection";
            this.SearchSelection.Size = new System.Drawing.Size(39, 13);
            this.SearchSelection.TabIndex = 22261;
            this.SearchSelection.Text = "Label1";
            // 
            // CClossBTN
            // 
            this.CClossBTN.BackColor = System.Drawing.Color.Teal;
            this.CClossBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.CClossBTN.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.CClossBTN.FlatAppearance.BorderSize = 0;
            this.CClossBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.CClossBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.CClossBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.CClossBTN.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.CClossBTN.ForeColor = System.Drawing.Color.White;
            this.CClossBTN.Location = new System.Drawing.Point(573, 0);
            this.CClossBTN.Name = "CClossBTN";
            this.CClossBTN.Size = new System.Drawing.Size(80, 39);
            this.CClossBTN.TabIndex = 22262;
            this.CClossBTN.Text = "X";
            this.CClossBTN.UseVisualStyleBackColor = false;
            // 
            // MovLbl
            // 
            this.MovLbl.BackColor = System.Drawing.Color.Teal;
            this.MovLbl.Dock = System.Windows.Forms.DockStyle.Top;
            this.MovLbl.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.MovLbl.ForeColor = System.Drawing.Color.White;
            this.MovLbl.Location = new System.Drawing.Point(0, 0);
            this.MovLbl.Name = "MovLbl";
            this.MovLbl.Size = new System.Drawing.Size(651, 39);
            this.MovLbl.TabIndex = 22263;
            this.MovLbl.Text = "   Group Items";
            this.MovLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // RectangleShape2
            // 
            this.RectangleShape2.BackColor = System.Drawing.Color.Transparent;
            this.RectangleShape2.BorderColor = System.Drawing.Color.Teal;
            this.RectangleShape2.BorderWidth = 6;
            this.RectangleShape2.Location = new System.Drawing.Point(848, 376);
            this.RectangleShape2.Name = "RectangleShape2";
            this.RectangleShape2.Size = new System.Drawing.Size(49, 17);
            // 
            // ShapeContainer1
            // 
            this.ShapeContainer1.Location = new System.Drawing.Point(0, 0);
            this.ShapeContainer1.Margin = new System.Windows.Forms.Padding(0);
            this.ShapeContainer1.Name = "ShapeContainer1";
            this.ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] {
            this.RectangleShape2});
            this.ShapeContainer1.Size = new System.Drawing.Size(651, 611);
            this.ShapeContainer1.TabIndex = 22264;
            this.ShapeContainer1.TabStop = false;
            // 
            // GroupItemFrm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.Color.White;
            this.ClientSize = new System.Drawing.Size(651, 611);
            this.Controls.Add(this.CClossBTN);
            this.Controls.Add(this.MovLbl);
            this.Controls.Add(this.SearchSelection);
            this.Controls.Add(this.ItemCode);
            this.Controls.Add(this.Button5);
            this.Controls.Add(this.totalcosttxt);
            this.Controls.Add(this.Button3);
            this.Controls.Add(this.RadioButton2);
            this.Controls.Add(this.RadioButton1);
            this.Controls.Add(this.GroupQtyText);
            this.Controls.Add(this.AddGroup);
            this.Controls.Add(this.ItemGroupTblDataGridView);
            this.Controls.Add(this.FillByBPMainItemCodeToolStrip);
            this.Controls.Add(this.FillByCodeToolStrip);
            this.Controls.Add(this.ItemGroupTblBindingNavigator);
            this.Controls.Add(this.ShapeContainer1);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.Name = "GroupItemFrm";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "GroupItemFrm";
            ((System.ComponentModel.ISupportInitialize)(this.DordaFenDBDataSet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ItemGroupTblBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ItemGroupTblBindingNavigator)).EndInit();
            this.ItemGroupTblBindingNavigator.ResumeLayout(false);
            this.ItemGroupTblBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ItemGroupTblDataGridView)).EndInit();
            this.FillByCodeToolStrip.ResumeLayout(false);
            this.FillByCodeToolStrip.PerformLayout();
            this.FillByBPMainItemCodeToolStrip.ResumeLayout(false);
            this.FillByBPMainItemCodeToolStrip.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();
		}
		
	}
}
