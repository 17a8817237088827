using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class TransactionsPrintSettings : global::System.Windows.Forms.Form
    {
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new global::System.ComponentModel.Container();
            var resources = new global::System.ComponentModel.ComponentResourceManager(typeof(TransactionsPrintSettings));
            this.DordaFenDBDataSet = new global::DordaFen.DordaFenDBDataSet();
            CompanyTBLBindingSource = new global::System.Windows.Forms.BindingSource(this.components);
            CompanyTBLTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter();
            TableAdapterManager = new global::DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager();
            CompanyTBLBindingNavigator = new global::System.Windows.Forms.BindingNavigator(this.components);
            BindingNavigatorAddNewItem = new global::System.Windows.Forms.ToolStripButton();
            BindingNavigatorCountItem = new global::System.Windows.Forms.ToolStripLabel();
            BindingNavigatorDeleteItem = new global::System.Windows.Forms.ToolStripButton();
            BindingNavigatorMoveFirstItem = new global::System.Windows.Forms.ToolStripButton();
            BindingNavigatorMovePreviousItem = new global::System.Windows.Forms.ToolStripButton();
            BindingNavigatorSeparator = new global::System.Windows.Forms.ToolStripSeparator();
            BindingNavigatorPositionItem = new global::System.Windows.Forms.ToolStripTextBox();
            BindingNavigatorSeparator1 = new global::System.Windows.Forms.ToolStripSeparator();
            BindingNavigatorMoveNextItem = new global::System.Windows.Forms.ToolStripButton();
            BindingNavigatorMoveLastItem = new global::System.Windows.Forms.ToolStripButton();
            BindingNavigatorSeparator2 = new global::System.Windows.Forms.ToolStripSeparator();
            CompanyTBLBindingNavigatorSaveItem = new global::System.Windows.Forms.ToolStripButton();
            CompanyTBLDataGridView = new global::System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn1 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn2 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn3 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn4 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn5 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn6 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewImageColumn1 = new global::System.Windows.Forms.DataGridViewImageColumn();
            DataGridViewTextBoxColumn7 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn8 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn9 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn10 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn11 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn12 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn13 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn14 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn15 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn16 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn17 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn18 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn19 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn20 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn21 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn22 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            Button34 = new global::System.Windows.Forms.Button();
            Button33 = new global::System.Windows.Forms.Button();
            Button32 = new global::System.Windows.Forms.Button();
            CompLocationTextBox = new global::System.Windows.Forms.TextBox();
            CompEmailTextBox = new global::System.Windows.Forms.TextBox();
            CompContactNoTextBox = new global::System.Windows.Forms.TextBox();
            Button13 = new global::System.Windows.Forms.Button();
            BranchCmb = new global::System.Windows.Forms.ComboBox();
            ComAddressTextBox = new global::System.Windows.Forms.TextBox();
            LinkLabel1 = new global::System.Windows.Forms.LinkLabel();
            ComTaxNoTextBox = new global::System.Windows.Forms.TextBox();
            ComNameTextBox = new global::System.Windows.Forms.TextBox();
            Button1 = new global::System.Windows.Forms.Button();
            Button6 = new global::System.Windows.Forms.Button();
            ComLogoPictureBox = new global::System.Windows.Forms.PictureBox();
            Button3 = new global::System.Windows.Forms.Button();
            ViewReport = new global::System.Windows.Forms.Button();
            vouchername = new global::System.Windows.Forms.TextBox();
            VoucherSettingTBLBindingSource = new global::System.Windows.Forms.BindingSource(this.components);
            VoucherSettingTBLTableAdapter = new global::DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter();
            VoucherSettingTBLDataGridView = new global::System.Windows.Forms.DataGridView();
            DataGridViewTextBoxColumn23 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn24 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn25 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn26 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn27 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn28 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn29 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn30 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn31 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn32 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn33 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn34 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn35 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn36 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn37 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn38 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn39 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn40 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn41 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn42 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn43 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn44 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn45 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn46 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn47 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn48 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn49 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn50 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn51 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn52 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn53 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn54 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn55 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn56 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn57 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn58 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn59 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn60 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn61 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn62 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn63 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn64 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn65 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn66 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn67 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn68 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn69 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn70 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn71 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn72 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn73 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn74 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn75 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn76 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn77 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn78 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn79 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn80 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn81 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn82 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn83 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn84 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn85 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn86 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn87 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn88 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn89 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn90 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn91 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn92 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn93 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn94 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn95 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn96 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn97 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn98 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn99 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn100 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn101 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn102 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn103 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn104 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn105 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn106 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn107 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn108 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn109 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn110 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn111 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn112 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn113 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn114 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn115 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewImageColumn2 = new global::System.Windows.Forms.DataGridViewImageColumn();
            DataGridViewTextBoxColumn116 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn117 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn118 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn119 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn120 = new global::System.Windows.Forms.DataGridViewTextBoxColumn();
            Button64 = new global::System.Windows.Forms.Button();
            TandCTextBox = new global::System.Windows.Forms.TextBox();
            Button47 = new global::System.Windows.Forms.Button();
            Button48 = new global::System.Windows.Forms.Button();
            Button51 = new global::System.Windows.Forms.Button();
            VoucherHeadTextBox = new global::System.Windows.Forms.TextBox();
            PrefixTextBox = new global::System.Windows.Forms.TextBox();
            SuffixTextBox = new global::System.Windows.Forms.TextBox();
            VCNoHeadTextBox = new global::System.Windows.Forms.TextBox();
            Button49 = new global::System.Windows.Forms.Button();
            Button4 = new global::System.Windows.Forms.Button();
            MoveLbl = new global::System.Windows.Forms.Label();
            ((global::System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)this.CompanyTBLBindingSource).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)this.CompanyTBLBindingNavigator).BeginInit();
            this.CompanyTBLBindingNavigator.SuspendLayout();
            ((global::System.ComponentModel.ISupportInitialize)this.CompanyTBLDataGridView).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)this.ComLogoPictureBox).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)this.VoucherSettingTBLBindingSource).BeginInit();
            ((global::System.ComponentModel.ISupportInitialize)this.VoucherSettingTBLDataGridView).BeginInit();
            SuspendLayout();
            // 
            // DordaFenDBDataSet
            // 
            this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
            this.DordaFenDBDataSet.SchemaSerializationMode = global::System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // CompanyTBLBindingSource
            // 
            this.CompanyTBLBindingSource.DataMember = "CompanyTBL";
            this.CompanyTBLBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // CompanyTBLTableAdapter
            // 
            this.CompanyTBLTableAdapter.ClearBeforeFill = true;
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
            this.TableAdapterManager.CompanyTBLTableAdapter = this.CompanyTBLTableAdapter;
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
            this.TableAdapterManager.ItemHeadTblTableAdapter = null;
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
            // CompanyTBLBindingNavigator
            // 
            this.CompanyTBLBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
            this.CompanyTBLBindingNavigator.BindingSource = this.CompanyTBLBindingSource;
            this.CompanyTBLBindingNavigator.CountItem = this.BindingNavigatorCountItem;
            this.CompanyTBLBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
            this.CompanyTBLBindingNavigator.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] { this.BindingNavigatorMoveFirstItem, this.BindingNavigatorMovePreviousItem, this.BindingNavigatorSeparator, this.BindingNavigatorPositionItem, this.BindingNavigatorCountItem, this.BindingNavigatorSeparator1, this.BindingNavigatorMoveNextItem, this.BindingNavigatorMoveLastItem, this.BindingNavigatorSeparator2, this.BindingNavigatorAddNewItem, this.BindingNavigatorDeleteItem, this.CompanyTBLBindingNavigatorSaveItem });
            this.CompanyTBLBindingNavigator.Location = new System.Drawing.Point(0, 0);
            this.CompanyTBLBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
            this.CompanyTBLBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
            this.CompanyTBLBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
            this.CompanyTBLBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
            this.CompanyTBLBindingNavigator.Name = "CompanyTBLBindingNavigator";
            this.CompanyTBLBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
            this.CompanyTBLBindingNavigator.Size = new System.Drawing.Size(1172, 25);
            this.CompanyTBLBindingNavigator.TabIndex = 0;
            this.CompanyTBLBindingNavigator.Text = "BindingNavigator1";
            this.CompanyTBLBindingNavigator.Visible = false;
            // 
            // BindingNavigatorAddNewItem
            // 
            this.BindingNavigatorAddNewItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorAddNewItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorAddNewItem.Image");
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
            this.BindingNavigatorDeleteItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorDeleteItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
            this.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            this.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorDeleteItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorDeleteItem.Text = "Delete";
            // 
            // BindingNavigatorMoveFirstItem
            // 
            this.BindingNavigatorMoveFirstItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveFirstItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            this.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            this.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveFirstItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveFirstItem.Text = "Move first";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            this.BindingNavigatorMovePreviousItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMovePreviousItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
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
            this.BindingNavigatorMoveNextItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveNextItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
            this.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            this.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            this.BindingNavigatorMoveNextItem.Size = new System.Drawing.Size(23, 22);
            this.BindingNavigatorMoveNextItem.Text = "Move next";
            // 
            // BindingNavigatorMoveLastItem
            // 
            this.BindingNavigatorMoveLastItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.BindingNavigatorMoveLastItem.Image = (global::System.Drawing.Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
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
            // CompanyTBLBindingNavigatorSaveItem
            // 
            this.CompanyTBLBindingNavigatorSaveItem.DisplayStyle = global::System.Windows.Forms.ToolStripItemDisplayStyle.Image;
            this.CompanyTBLBindingNavigatorSaveItem.Image = (global::System.Drawing.Image)resources.GetObject("CompanyTBLBindingNavigatorSaveItem.Image");
            this.CompanyTBLBindingNavigatorSaveItem.Name = "CompanyTBLBindingNavigatorSaveItem";
            this.CompanyTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
            this.CompanyTBLBindingNavigatorSaveItem.Text = "Save Data";
            // 
            // CompanyTBLDataGridView
            // 
            this.CompanyTBLDataGridView.AllowUserToAddRows = false;
            this.CompanyTBLDataGridView.AllowUserToDeleteRows = false;
            this.CompanyTBLDataGridView.AutoGenerateColumns = false;
            this.CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.CompanyTBLDataGridView.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] { this.DataGridViewTextBoxColumn1, this.DataGridViewTextBoxColumn2, this.DataGridViewTextBoxColumn3, this.DataGridViewTextBoxColumn4, this.DataGridViewTextBoxColumn5, this.DataGridViewTextBoxColumn6, this.DataGridViewImageColumn1, this.DataGridViewTextBoxColumn7, this.DataGridViewTextBoxColumn8, this.DataGridViewTextBoxColumn9, this.DataGridViewTextBoxColumn10, this.DataGridViewTextBoxColumn11, this.DataGridViewTextBoxColumn12, this.DataGridViewTextBoxColumn13, this.DataGridViewTextBoxColumn14, this.DataGridViewTextBoxColumn15, this.DataGridViewTextBoxColumn16, this.DataGridViewTextBoxColumn17, this.DataGridViewTextBoxColumn18, this.DataGridViewTextBoxColumn19, this.DataGridViewTextBoxColumn20, this.DataGridViewTextBoxColumn21, this.DataGridViewTextBoxColumn22 });
            this.CompanyTBLDataGridView.DataSource = this.CompanyTBLBindingSource;
            this.CompanyTBLDataGridView.Location = new System.Drawing.Point(852, 53);
            this.CompanyTBLDataGridView.Name = "CompanyTBLDataGridView";
            this.CompanyTBLDataGridView.ReadOnly = true;
            this.CompanyTBLDataGridView.Size = new System.Drawing.Size(300, 220);
            this.CompanyTBLDataGridView.TabIndex = 1;
            // 
            // DataGridViewTextBoxColumn1
            // 
            this.DataGridViewTextBoxColumn1.DataPropertyName = "ComID";
            this.DataGridViewTextBoxColumn1.HeaderText = "ComID";
            this.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            this.DataGridViewTextBoxColumn1.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn2
            // 
            this.DataGridViewTextBoxColumn2.DataPropertyName = "ComName";
            this.DataGridViewTextBoxColumn2.HeaderText = "ComName";
            this.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            this.DataGridViewTextBoxColumn2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn3
            // 
            this.DataGridViewTextBoxColumn3.DataPropertyName = "ComTaxNo";
            this.DataGridViewTextBoxColumn3.HeaderText = "ComTaxNo";
            this.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            this.DataGridViewTextBoxColumn3.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn4
            // 
            this.DataGridViewTextBoxColumn4.DataPropertyName = "ComCountry";
            this.DataGridViewTextBoxColumn4.HeaderText = "ComCountry";
            this.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            this.DataGridViewTextBoxColumn4.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn5
            // 
            this.DataGridViewTextBoxColumn5.DataPropertyName = "ComState";
            this.DataGridViewTextBoxColumn5.HeaderText = "ComState";
            this.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            this.DataGridViewTextBoxColumn5.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn6
            // 
            this.DataGridViewTextBoxColumn6.DataPropertyName = "ComAddress";
            this.DataGridViewTextBoxColumn6.HeaderText = "ComAddress";
            this.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            this.DataGridViewTextBoxColumn6.ReadOnly = true;
            // 
            // DataGridViewImageColumn1
            // 
            this.DataGridViewImageColumn1.DataPropertyName = "ComLogo";
            this.DataGridViewImageColumn1.HeaderText = "ComLogo";
            this.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1";
            this.DataGridViewImageColumn1.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn7
            // 
            this.DataGridViewTextBoxColumn7.DataPropertyName = "ComCurrencyMode";
            this.DataGridViewTextBoxColumn7.HeaderText = "ComCurrencyMode";
            this.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            this.DataGridViewTextBoxColumn7.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn8
            // 
            this.DataGridViewTextBoxColumn8.DataPropertyName = "ComMajorCur";
            this.DataGridViewTextBoxColumn8.HeaderText = "ComMajorCur";
            this.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            this.DataGridViewTextBoxColumn8.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn9
            // 
            this.DataGridViewTextBoxColumn9.DataPropertyName = "ComMinorCur";
            this.DataGridViewTextBoxColumn9.HeaderText = "ComMinorCur";
            this.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            this.DataGridViewTextBoxColumn9.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn10
            // 
            this.DataGridViewTextBoxColumn10.DataPropertyName = "ComSymbol";
            this.DataGridViewTextBoxColumn10.HeaderText = "ComSymbol";
            this.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            this.DataGridViewTextBoxColumn10.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn11
            // 
            this.DataGridViewTextBoxColumn11.DataPropertyName = "ComFinancialYearStart";
            this.DataGridViewTextBoxColumn11.HeaderText = "ComFinancialYearStart";
            this.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            this.DataGridViewTextBoxColumn11.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn12
            // 
            this.DataGridViewTextBoxColumn12.DataPropertyName = "ComFinancialYearEnd";
            this.DataGridViewTextBoxColumn12.HeaderText = "ComFinancialYearEnd";
            this.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            this.DataGridViewTextBoxColumn12.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn13
            // 
            this.DataGridViewTextBoxColumn13.DataPropertyName = "ComDesimalPls";
            this.DataGridViewTextBoxColumn13.HeaderText = "ComDesimalPls";
            this.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            this.DataGridViewTextBoxColumn13.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn14
            // 
            this.DataGridViewTextBoxColumn14.DataPropertyName = "ComBranch";
            this.DataGridViewTextBoxColumn14.HeaderText = "ComBranch";
            this.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14";
            this.DataGridViewTextBoxColumn14.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn15
            // 
            this.DataGridViewTextBoxColumn15.DataPropertyName = "ComTaxType";
            this.DataGridViewTextBoxColumn15.HeaderText = "ComTaxType";
            this.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15";
            this.DataGridViewTextBoxColumn15.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn16
            // 
            this.DataGridViewTextBoxColumn16.DataPropertyName = "ComStockCalculationMode";
            this.DataGridViewTextBoxColumn16.HeaderText = "ComStockCalculationMode";
            this.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16";
            this.DataGridViewTextBoxColumn16.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn17
            // 
            this.DataGridViewTextBoxColumn17.DataPropertyName = "ComBatchWiseCosting";
            this.DataGridViewTextBoxColumn17.HeaderText = "ComBatchWiseCosting";
            this.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            this.DataGridViewTextBoxColumn17.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn18
            // 
            this.DataGridViewTextBoxColumn18.DataPropertyName = "ComTransactionQRcode";
            this.DataGridViewTextBoxColumn18.HeaderText = "ComTransactionQRcode";
            this.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            this.DataGridViewTextBoxColumn18.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn19
            // 
            this.DataGridViewTextBoxColumn19.DataPropertyName = "DutyAndTaxesPosting";
            this.DataGridViewTextBoxColumn19.HeaderText = "DutyAndTaxesPosting";
            this.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            this.DataGridViewTextBoxColumn19.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn20
            // 
            this.DataGridViewTextBoxColumn20.DataPropertyName = "CompContactNo";
            this.DataGridViewTextBoxColumn20.HeaderText = "CompContactNo";
            this.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            this.DataGridViewTextBoxColumn20.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn21
            // 
            this.DataGridViewTextBoxColumn21.DataPropertyName = "CompEmail";
            this.DataGridViewTextBoxColumn21.HeaderText = "CompEmail";
            this.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            this.DataGridViewTextBoxColumn21.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn22
            // 
            this.DataGridViewTextBoxColumn22.DataPropertyName = "CompLocation";
            this.DataGridViewTextBoxColumn22.HeaderText = "CompLocation";
            this.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            this.DataGridViewTextBoxColumn22.ReadOnly = true;
            // 
            // Button34
            // 
            this.Button34.BackColor = System.Drawing.Color.Teal;
            this.Button34.FlatAppearance.BorderColor = System.Drawing.Color.Teal;
            this.Button34.FlatAppearance.BorderSize = 0;
            this.Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button34.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button34.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button34.ForeColor = System.Drawing.Color.White;
            this.Button34.Location = new System.Drawing.Point(17, 418);
            this.Button34.Name = "Button34";
            this.Button34.Size = new System.Drawing.Size(174, 20);
            this.Button34.TabIndex = 535;
            this.Button34.Text = "Location";
            this.Button34.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button34.UseVisualStyleBackColor = false;
            // 
            // Button33
            // 
            this.Button33.BackColor = System.Drawing.Color.Teal;
            this.Button33.FlatAppearance.BorderColor = System.Drawing.Color.Teal;
            this.Button33.FlatAppearance.BorderSize = 0;
            this.Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button33.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button33.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button33.ForeColor = System.Drawing.Color.White;
            this.Button33.Location = new System.Drawing.Point(17, 392);
            this.Button33.Name = "Button33";
            this.Button33.Size = new System.Drawing.Size(174, 20);
            this.Button33.TabIndex = 534;
            this.Button33.Text = "E-Mail";
            this.Button33.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button33.UseVisualStyleBackColor = false;
            // 
            // Button32
            // 
            this.Button32.BackColor = System.Drawing.Color.Teal;
            this.Button32.FlatAppearance.BorderColor = System.Drawing.Color.Teal;
            this.Button32.FlatAppearance.BorderSize = 0;
            this.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button32.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button32.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button32.ForeColor = System.Drawing.Color.White;
            this.Button32.Location = new System.Drawing.Point(17, 366);
            this.Button32.Name = "Button32";
            this.Button32.Size = new System.Drawing.Size(174, 20);
            this.Button32.TabIndex = 533;
            this.Button32.Text = "Contact No.";
            this.Button32.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button32.UseVisualStyleBackColor = false;
            // 
            // CompLocationTextBox
            // 
            this.CompLocationTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.CompanyTBLBindingSource, "CompLocation", true));
            this.CompLocationTextBox.Location = new System.Drawing.Point(190, 418);
            this.CompLocationTextBox.Name = "CompLocationTextBox";
            this.CompLocationTextBox.Size = new System.Drawing.Size(282, 20);
            this.CompLocationTextBox.TabIndex = 532;
            // 
            // CompEmailTextBox
            // 
            this.CompEmailTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.CompanyTBLBindingSource, "CompEmail", true));
            this.CompEmailTextBox.Location = new System.Drawing.Point(190, 392);
            this.CompEmailTextBox.Name = "CompEmailTextBox";
            this.CompEmailTextBox.Size = new System.Drawing.Size(282, 20);
            this.CompEmailTextBox.TabIndex = 531;
            // 
            // CompContactNoTextBox
            // 
            this.CompContactNoTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.CompanyTBLBindingSource, "CompContactNo", true));
            this.CompContactNoTextBox.Location = new System.Drawing.Point(190, 366);
            this.CompContactNoTextBox.Name = "CompContactNoTextBox";
            this.CompContactNoTextBox.Size = new System.Drawing.Size(282, 20);
            this.CompContactNoTextBox.TabIndex = 530;
            // 
            // Button13
            // 
            this.Button13.BackColor = System.Drawing.Color.Teal;
            this.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Teal;
            this.Button13.FlatAppearance.BorderSize = 0;
            this.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button13.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button13.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button13.ForeColor = System.Drawing.Color.White;
            this.Button13.Location = new System.Drawing.Point(852, 557);
            this.Button13.Name = "Button13";
            this.Button13.Size = new System.Drawing.Size(108, 21);
            this.Button13.TabIndex = 529;
            this.Button13.Text = "Branch";
            this.Button13.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button13.UseVisualStyleBackColor = false;
            // 
            // BranchCmb
            // 
            this.BranchCmb.DataSource = this.CompanyTBLBindingSource;
            this.BranchCmb.DisplayMember = "ComBranch";
            this.BranchCmb.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.BranchCmb.Enabled = false;
            this.BranchCmb.FormattingEnabled = true;
            this.BranchCmb.Location = new System.Drawing.Point(960, 557);
            this.BranchCmb.Name = "BranchCmb";
            this.BranchCmb.Size = new System.Drawing.Size(144, 21);
            this.BranchCmb.TabIndex = 528;
            // 
            // ComAddressTextBox
            // 
            this.ComAddressTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.CompanyTBLBindingSource, "ComAddress", true));
            this.ComAddressTextBox.Location = new System.Drawing.Point(17, 139);
            this.ComAddressTextBox.Multiline = true;
            this.ComAddressTextBox.Name = "ComAddressTextBox";
            this.ComAddressTextBox.Size = new System.Drawing.Size(336, 99);
            this.ComAddressTextBox.TabIndex = 522;
            // 
            // LinkLabel1
            // 
            this.LinkLabel1.AutoSize = true;
            this.LinkLabel1.Location = new System.Drawing.Point(409, 103);
            this.LinkLabel1.Name = "LinkLabel1";
            this.LinkLabel1.Size = new System.Drawing.Size(64, 13);
            this.LinkLabel1.TabIndex = 527;
            this.LinkLabel1.TabStop = true;
            this.LinkLabel1.Text = "Select Logo";
            // 
            // ComTaxNoTextBox
            // 
            this.ComTaxNoTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.CompanyTBLBindingSource, "ComTaxNo", true));
            this.ComTaxNoTextBox.Location = new System.Drawing.Point(125, 81);
            this.ComTaxNoTextBox.Name = "ComTaxNoTextBox";
            this.ComTaxNoTextBox.Size = new System.Drawing.Size(347, 20);
            this.ComTaxNoTextBox.TabIndex = 521;
            // 
            // ComNameTextBox
            // 
            this.ComNameTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.CompanyTBLBindingSource, "ComName", true));
            this.ComNameTextBox.Location = new System.Drawing.Point(125, 53);
            this.ComNameTextBox.Name = "ComNameTextBox";
            this.ComNameTextBox.Size = new System.Drawing.Size(347, 20);
            this.ComNameTextBox.TabIndex = 520;
            // 
            // Button1
            // 
            this.Button1.BackColor = System.Drawing.Color.Teal;
            this.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Teal;
            this.Button1.FlatAppearance.BorderSize = 0;
            this.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button1.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button1.ForeColor = System.Drawing.Color.White;
            this.Button1.Location = new System.Drawing.Point(17, 53);
            this.Button1.Name = "Button1";
            this.Button1.Size = new System.Drawing.Size(108, 20);
            this.Button1.TabIndex = 523;
            this.Button1.Text = "Company Name";
            this.Button1.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button1.UseVisualStyleBackColor = false;
            // 
            // Button6
            // 
            this.Button6.BackColor = System.Drawing.Color.Teal;
            this.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Teal;
            this.Button6.FlatAppearance.BorderSize = 0;
            this.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button6.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button6.ForeColor = System.Drawing.Color.White;
            this.Button6.Location = new System.Drawing.Point(17, 118);
            this.Button6.Name = "Button6";
            this.Button6.Size = new System.Drawing.Size(336, 21);
            this.Button6.TabIndex = 526;
            this.Button6.Text = "Address";
            this.Button6.UseVisualStyleBackColor = false;
            // 
            // ComLogoPictureBox
            // 
            this.ComLogoPictureBox.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
            this.ComLogoPictureBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Image", this.CompanyTBLBindingSource, "ComLogo", true));
            this.ComLogoPictureBox.Location = new System.Drawing.Point(352, 118);
            this.ComLogoPictureBox.Name = "ComLogoPictureBox";
            this.ComLogoPictureBox.Size = new System.Drawing.Size(120, 120);
            this.ComLogoPictureBox.SizeMode = global::System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.ComLogoPictureBox.TabIndex = 524;
            this.ComLogoPictureBox.TabStop = false;
            // 
            // Button3
            // 
            this.Button3.BackColor = System.Drawing.Color.Teal;
            this.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Teal;
            this.Button3.FlatAppearance.BorderSize = 0;
            this.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button3.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button3.ForeColor = System.Drawing.Color.White;
            this.Button3.Location = new System.Drawing.Point(17, 81);
            this.Button3.Name = "Button3";
            this.Button3.Size = new System.Drawing.Size(108, 20);
            this.Button3.TabIndex = 525;
            this.Button3.Text = "Tax Number";
            this.Button3.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button3.UseVisualStyleBackColor = false;
            // 
            // ViewReport
            // 
            this.ViewReport.BackColor = System.Drawing.Color.Teal;
            this.ViewReport.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.ViewReport.FlatAppearance.BorderSize = 0;
            this.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.ViewReport.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.ViewReport.Font = new System.Drawing.Font("Arial", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.ViewReport.ForeColor = System.Drawing.Color.White;
            this.ViewReport.Location = new System.Drawing.Point(275, 567);
            this.ViewReport.Name = "ViewReport";
            this.ViewReport.Size = new System.Drawing.Size(197, 28);
            this.ViewReport.TabIndex = 536;
            this.ViewReport.Text = "Save Settings";
            this.ViewReport.UseVisualStyleBackColor = false;
            // 
            // vouchername
            // 
            this.vouchername.Location = new System.Drawing.Point(852, 279);
            this.vouchername.Name = "vouchername";
            this.vouchername.Size = new System.Drawing.Size(278, 20);
            this.vouchername.TabIndex = 537;
            // 
            // VoucherSettingTBLBindingSource
            // 
            this.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL";
            this.VoucherSettingTBLBindingSource.DataSource = this.DordaFenDBDataSet;
            // 
            // VoucherSettingTBLTableAdapter
            // 
            this.VoucherSettingTBLTableAdapter.ClearBeforeFill = true;
            // 
            // VoucherSettingTBLDataGridView
            // 
            this.VoucherSettingTBLDataGridView.AllowUserToAddRows = false;
            this.VoucherSettingTBLDataGridView.AllowUserToDeleteRows = false;
            this.VoucherSettingTBLDataGridView.AutoGenerateColumns = false;
            this.VoucherSettingTBLDataGridView.ColumnHeadersHeightSizeMode = global::System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            this.VoucherSettingTBLDataGridView.Columns.AddRange(new global::System.Windows.Forms.DataGridViewColumn[] { this.DataGridViewTextBoxColumn23, this.DataGridViewTextBoxColumn24, this.DataGridViewTextBoxColumn25, this.DataGridViewTextBoxColumn26, this.DataGridViewTextBoxColumn27, this.DataGridViewTextBoxColumn28, this.DataGridViewTextBoxColumn29, this.DataGridViewTextBoxColumn30, this.DataGridViewTextBoxColumn31, this.DataGridViewTextBoxColumn32, this.DataGridViewTextBoxColumn33, this.DataGridViewTextBoxColumn34, this.DataGridViewTextBoxColumn35, this.DataGridViewTextBoxColumn36, this.DataGridViewTextBoxColumn37, this.DataGridViewTextBoxColumn38, this.DataGridViewTextBoxColumn39, this.DataGridViewTextBoxColumn40, this.DataGridViewTextBoxColumn41, this.DataGridViewTextBoxColumn42, this.DataGridViewTextBoxColumn43, this.DataGridViewTextBoxColumn44, this.DataGridViewTextBoxColumn45, this.DataGridViewTextBoxColumn46, this.DataGridViewTextBoxColumn47, this.DataGridViewTextBoxColumn48, this.DataGridViewTextBoxColumn49, this.DataGridViewTextBoxColumn50, this.DataGridViewTextBoxColumn51, this.DataGridViewTextBoxColumn52, this.DataGridViewTextBoxColumn53, this.DataGridViewTextBoxColumn54, this.DataGridViewTextBoxColumn55, this.DataGridViewTextBoxColumn56, this.DataGridViewTextBoxColumn57, this.DataGridViewTextBoxColumn58, this.DataGridViewTextBoxColumn59, this.DataGridViewTextBoxColumn60, this.DataGridViewTextBoxColumn61, this.DataGridViewTextBoxColumn62, this.DataGridViewTextBoxColumn63, this.DataGridViewTextBoxColumn64, this.DataGridViewTextBoxColumn65, this.DataGridViewTextBoxColumn66, this.DataGridViewTextBoxColumn67, this.DataGridViewTextBoxColumn68, this.DataGridViewTextBoxColumn69, this.DataGridViewTextBoxColumn70, this.DataGridViewTextBoxColumn71, this.DataGridViewTextBoxColumn72, this.DataGridViewTextBoxColumn73, this.DataGridViewTextBoxColumn74, this.DataGridViewTextBoxColumn75, this.DataGridViewTextBoxColumn76, this.DataGridViewTextBoxColumn77, this.DataGridViewTextBoxColumn78, this.DataGridViewTextBoxColumn79, this.DataGridViewTextBoxColumn80, this.DataGridViewTextBoxColumn81, this.DataGridViewTextBoxColumn82, this.DataGridViewTextBoxColumn83, this.DataGridViewTextBoxColumn84, this.DataGridViewTextBoxColumn85, this.DataGridViewTextBoxColumn86, this.DataGridViewTextBoxColumn87, this.DataGridViewTextBoxColumn88, this.DataGridViewTextBoxColumn89, this.DataGridViewTextBoxColumn90, this.DataGridViewTextBoxColumn91, this.DataGridViewTextBoxColumn92, this.DataGridViewTextBoxColumn93, this.DataGridViewTextBoxColumn94, this.DataGridViewTextBoxColumn95, this.DataGridViewTextBoxColumn96, this.DataGridViewTextBoxColumn97, this.DataGridViewTextBoxColumn98, this.DataGridViewTextBoxColumn99, this.DataGridViewTextBoxColumn100, this.DataGridViewTextBoxColumn101, this.DataGridViewTextBoxColumn102, this.DataGridViewTextBoxColumn103, this.DataGridViewTextBoxColumn104, this.DataGridViewTextBoxColumn105, this.DataGridViewTextBoxColumn106, this.DataGridViewTextBoxColumn107, this.DataGridViewTextBoxColumn108, this.DataGridViewTextBoxColumn109, this.DataGridViewTextBoxColumn110, this.DataGridViewTextBoxColumn111, this.DataGridViewTextBoxColumn112, this.DataGridViewTextBoxColumn113, this.DataGridViewTextBoxColumn114, this.DataGridViewTextBoxColumn115, this.DataGridViewImageColumn2, this.DataGridViewTextBoxColumn116, this.DataGridViewTextBoxColumn117, this.DataGridViewTextBoxColumn118, this.DataGridViewTextBoxColumn119, this.DataGridViewTextBoxColumn120 });
            this.VoucherSettingTBLDataGridView.DataSource = this.VoucherSettingTBLBindingSource;
            this.VoucherSettingTBLDataGridView.Location = new System.Drawing.Point(852, 315);
            this.VoucherSettingTBLDataGridView.Name = "VoucherSettingTBLDataGridView";
            this.VoucherSettingTBLDataGridView.ReadOnly = true;
            this.VoucherSettingTBLDataGridView.Size = new System.Drawing.Size(300, 220);
            this.VoucherSettingTBLDataGridView.TabIndex = 537;
            // 
            // DataGridViewTextBoxColumn23
            // 
            this.DataGridViewTextBoxColumn23.DataPropertyName = "VcSetID";
            this.DataGridViewTextBoxColumn23.HeaderText = "VcSetID";
            this.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            this.DataGridViewTextBoxColumn23.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn24
            // 
            this.DataGridViewTextBoxColumn24.DataPropertyName = "VoucherType";
            this.DataGridViewTextBoxColumn24.HeaderText = "VoucherType";
            this.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            this.DataGridViewTextBoxColumn24.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn25
            // 
            this.DataGridViewTextBoxColumn25.DataPropertyName = "VoucherName";
            this.DataGridViewTextBoxColumn25.HeaderText = "VoucherName";
            this.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            this.DataGridViewTextBoxColumn25.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn26
            // 
            this.DataGridViewTextBoxColumn26.DataPropertyName = "VoucherBranch";
            this.DataGridViewTextBoxColumn26.HeaderText = "VoucherBranch";
            this.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            this.DataGridViewTextBoxColumn26.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn27
            // 
            this.DataGridViewTextBoxColumn27.DataPropertyName = "WSno";
            this.DataGridViewTextBoxColumn27.HeaderText = "WSno";
            this.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            this.DataGridViewTextBoxColumn27.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn28
            // 
            this.DataGridViewTextBoxColumn28.DataPropertyName = "WItem";
            this.DataGridViewTextBoxColumn28.HeaderText = "WItem";
            this.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            this.DataGridViewTextBoxColumn28.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn29
            // 
            this.DataGridViewTextBoxColumn29.DataPropertyName = "WDefLang";
            this.DataGridViewTextBoxColumn29.HeaderText = "WDefLang";
            this.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            this.DataGridViewTextBoxColumn29.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn30
            // 
            this.DataGridViewTextBoxColumn30.DataPropertyName = "WItemCode";
            this.DataGridViewTextBoxColumn30.HeaderText = "WItemCode";
            this.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
            this.DataGridViewTextBoxColumn30.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn31
            // 
            this.DataGridViewTextBoxColumn31.DataPropertyName = "WBarCode";
            this.DataGridViewTextBoxColumn31.HeaderText = "WBarCode";
            this.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
            this.DataGridViewTextBoxColumn31.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn32
            // 
            this.DataGridViewTextBoxColumn32.DataPropertyName = "WMode";
            this.DataGridViewTextBoxColumn32.HeaderText = "WMode";
            this.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
            this.DataGridViewTextBoxColumn32.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn33
            // 
            this.DataGridViewTextBoxColumn33.DataPropertyName = "WUnit";
            this.DataGridViewTextBoxColumn33.HeaderText = "WUnit";
            this.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
            this.DataGridViewTextBoxColumn33.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn34
            // 
            this.DataGridViewTextBoxColumn34.DataPropertyName = "WCategory";
            this.DataGridViewTextBoxColumn34.HeaderText = "WCategory";
            this.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
            this.DataGridViewTextBoxColumn34.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn35
            // 
            this.DataGridViewTextBoxColumn35.DataPropertyName = "WManufacurer";
            this.DataGridViewTextBoxColumn35.HeaderText = "WManufacurer";
            this.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35";
            this.DataGridViewTextBoxColumn35.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn36
            // 
            this.DataGridViewTextBoxColumn36.DataPropertyName = "WRack";
            this.DataGridViewTextBoxColumn36.HeaderText = "WRack";
            this.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36";
            this.DataGridViewTextBoxColumn36.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn37
            // 
            this.DataGridViewTextBoxColumn37.DataPropertyName = "WBatchCode";
            this.DataGridViewTextBoxColumn37.HeaderText = "WBatchCode";
            this.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37";
            this.DataGridViewTextBoxColumn37.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn38
            // 
            this.DataGridViewTextBoxColumn38.DataPropertyName = "WExpDate";
            this.DataGridViewTextBoxColumn38.HeaderText = "WExpDate";
            this.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38";
            this.DataGridViewTextBoxColumn38.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn39
            // 
            this.DataGridViewTextBoxColumn39.DataPropertyName = "WTaxClass";
            this.DataGridViewTextBoxColumn39.HeaderText = "WTaxClass";
            this.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
            this.DataGridViewTextBoxColumn39.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn40
            // 
            this.DataGridViewTextBoxColumn40.DataPropertyName = "WTaxPer";
            this.DataGridViewTextBoxColumn40.HeaderText = "WTaxPer";
            this.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40";
            this.DataGridViewTextBoxColumn40.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn41
            // 
            this.DataGridViewTextBoxColumn41.DataPropertyName = "WQty";
            this.DataGridViewTextBoxColumn41.HeaderText = "WQty";
            this.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41";
            this.DataGridViewTextBoxColumn41.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn42
            // 
            this.DataGridViewTextBoxColumn42.DataPropertyName = "WRate";
            this.DataGridViewTextBoxColumn42.HeaderText = "WRate";
            this.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
            this.DataGridViewTextBoxColumn42.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn43
            // 
            this.DataGridViewTextBoxColumn43.DataPropertyName = "WDiscPerPerQty";
            this.DataGridViewTextBoxColumn43.HeaderText = "WDiscPerPerQty";
            this.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43";
            this.DataGridViewTextBoxColumn43.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn44
            // 
            this.DataGridViewTextBoxColumn44.DataPropertyName = "WDiscAmtPerQty";
            this.DataGridViewTextBoxColumn44.HeaderText = "WDiscAmtPerQty";
            this.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44";
            this.DataGridViewTextBoxColumn44.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn45
            // 
            this.DataGridViewTextBoxColumn45.DataPropertyName = "WTaxablePerQty";
            this.DataGridViewTextBoxColumn45.HeaderText = "WTaxablePerQty";
            this.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45";
            this.DataGridViewTextBoxColumn45.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn46
            // 
            this.DataGridViewTextBoxColumn46.DataPropertyName = "WTaxPerQty";
            this.DataGridViewTextBoxColumn46.HeaderText = "WTaxPerQty";
            this.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
            this.DataGridViewTextBoxColumn46.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn47
            // 
            this.DataGridViewTextBoxColumn47.DataPropertyName = "WWithTaxPerQty";
            this.DataGridViewTextBoxColumn47.HeaderText = "WWithTaxPerQty";
            this.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47";
            this.DataGridViewTextBoxColumn47.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn48
            // 
            this.DataGridViewTextBoxColumn48.DataPropertyName = "WSGSTPer";
            this.DataGridViewTextBoxColumn48.HeaderText = "WSGSTPer";
            this.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48";
            this.DataGridViewTextBoxColumn48.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn49
            // 
            this.DataGridViewTextBoxColumn49.DataPropertyName = "WSGSTAmt";
            this.DataGridViewTextBoxColumn49.HeaderText = "WSGSTAmt";
            this.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
            this.DataGridViewTextBoxColumn49.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn50
            // 
            this.DataGridViewTextBoxColumn50.DataPropertyName = "WCGSTPer";
            this.DataGridViewTextBoxColumn50.HeaderText = "WCGSTPer";
            this.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
            this.DataGridViewTextBoxColumn50.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn51
            // 
            this.DataGridViewTextBoxColumn51.DataPropertyName = "WCGSTAmt";
            this.DataGridViewTextBoxColumn51.HeaderText = "WCGSTAmt";
            this.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
            this.DataGridViewTextBoxColumn51.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn52
            // 
            this.DataGridViewTextBoxColumn52.DataPropertyName = "WIGSTPer";
            this.DataGridViewTextBoxColumn52.HeaderText = "WIGSTPer";
            this.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52";
            this.DataGridViewTextBoxColumn52.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn53
            // 
            this.DataGridViewTextBoxColumn53.DataPropertyName = "WIGSTAmt";
            this.DataGridViewTextBoxColumn53.HeaderText = "WIGSTAmt";
            this.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53";
            this.DataGridViewTextBoxColumn53.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn54
            // 
            this.DataGridViewTextBoxColumn54.DataPropertyName = "WCESSPer";
            this.DataGridViewTextBoxColumn54.HeaderText = "WCESSPer";
            this.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54";
            this.DataGridViewTextBoxColumn54.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn55
            // 
            this.DataGridViewTextBoxColumn55.DataPropertyName = "WCESSAmt";
            this.DataGridViewTextBoxColumn55.HeaderText = "WCESSAmt";
            this.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55";
            this.DataGridViewTextBoxColumn55.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn56
            // 
            this.DataGridViewTextBoxColumn56.DataPropertyName = "WGrandTotal";
            this.DataGridViewTextBoxColumn56.HeaderText = "WGrandTotal";
            this.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56";
            this.DataGridViewTextBoxColumn56.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn57
            // 
            this.DataGridViewTextBoxColumn57.DataPropertyName = "WDiscTotal";
            this.DataGridViewTextBoxColumn57.HeaderText = "WDiscTotal";
            this.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57";
            this.DataGridViewTextBoxColumn57.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn58
            // 
            this.DataGridViewTextBoxColumn58.DataPropertyName = "WTaxableTotal";
            this.DataGridViewTextBoxColumn58.HeaderText = "WTaxableTotal";
            this.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58";
            this.DataGridViewTextBoxColumn58.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn59
            // 
            this.DataGridViewTextBoxColumn59.DataPropertyName = "WTaxTotal";
            this.DataGridViewTextBoxColumn59.HeaderText = "WTaxTotal";
            this.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59";
            this.DataGridViewTextBoxColumn59.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn60
            // 
            this.DataGridViewTextBoxColumn60.DataPropertyName = "WNetAmt";
            this.DataGridViewTextBoxColumn60.HeaderText = "WNetAmt";
            this.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60";
            this.DataGridViewTextBoxColumn60.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn61
            // 
            this.DataGridViewTextBoxColumn61.DataPropertyName = "PrintMode";
            this.DataGridViewTextBoxColumn61.HeaderText = "PrintMode";
            this.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61";
            this.DataGridViewTextBoxColumn61.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn62
            // 
            this.DataGridViewTextBoxColumn62.DataPropertyName = "RestrictRePrint";
            this.DataGridViewTextBoxColumn62.HeaderText = "RestrictRePrint";
            this.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62";
            this.DataGridViewTextBoxColumn62.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn63
            // 
            this.DataGridViewTextBoxColumn63.DataPropertyName = "BillDiscount";
            this.DataGridViewTextBoxColumn63.HeaderText = "BillDiscount";
            this.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63";
            this.DataGridViewTextBoxColumn63.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn64
            // 
            this.DataGridViewTextBoxColumn64.DataPropertyName = "ItemDiscountPer";
            this.DataGridViewTextBoxColumn64.HeaderText = "ItemDiscountPer";
            this.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64";
            this.DataGridViewTextBoxColumn64.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn65
            // 
            this.DataGridViewTextBoxColumn65.DataPropertyName = "ItemDiscountAmt";
            this.DataGridViewTextBoxColumn65.HeaderText = "ItemDiscountAmt";
            this.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65";
            this.DataGridViewTextBoxColumn65.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn66
            // 
            this.DataGridViewTextBoxColumn66.DataPropertyName = "ZeroValueVoucherProcess";
            this.DataGridViewTextBoxColumn66.HeaderText = "ZeroValueVoucherProcess";
            this.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66";
            this.DataGridViewTextBoxColumn66.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn67
            // 
            this.DataGridViewTextBoxColumn67.DataPropertyName = "ChaingeVCDateAndTime";
            this.DataGridViewTextBoxColumn67.HeaderText = "ChaingeVCDateAndTime";
            this.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67";
            this.DataGridViewTextBoxColumn67.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn68
            // 
            this.DataGridViewTextBoxColumn68.DataPropertyName = "Costing";
            this.DataGridViewTextBoxColumn68.HeaderText = "Costing";
            this.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68";
            this.DataGridViewTextBoxColumn68.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn69
            // 
            this.DataGridViewTextBoxColumn69.DataPropertyName = "SMSAction";
            this.DataGridViewTextBoxColumn69.HeaderText = "SMSAction";
            this.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69";
            this.DataGridViewTextBoxColumn69.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn70
            // 
            this.DataGridViewTextBoxColumn70.DataPropertyName = "SMSText";
            this.DataGridViewTextBoxColumn70.HeaderText = "SMSText";
            this.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70";
            this.DataGridViewTextBoxColumn70.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn71
            // 
            this.DataGridViewTextBoxColumn71.DataPropertyName = "PartySelection";
            this.DataGridViewTextBoxColumn71.HeaderText = "PartySelection";
            this.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71";
            this.DataGridViewTextBoxColumn71.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn72
            // 
            this.DataGridViewTextBoxColumn72.DataPropertyName = "DefaultItemSearchMode";
            this.DataGridViewTextBoxColumn72.HeaderText = "DefaultItemSearchMode";
            this.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72";
            this.DataGridViewTextBoxColumn72.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn73
            // 
            this.DataGridViewTextBoxColumn73.DataPropertyName = "EditRate";
            this.DataGridViewTextBoxColumn73.HeaderText = "EditRate";
            this.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73";
            this.DataGridViewTextBoxColumn73.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn74
            // 
            this.DataGridViewTextBoxColumn74.DataPropertyName = "ZeroValueItemEntry";
            this.DataGridViewTextBoxColumn74.HeaderText = "ZeroValueItemEntry";
            this.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74";
            this.DataGridViewTextBoxColumn74.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn75
            // 
            this.DataGridViewTextBoxColumn75.DataPropertyName = "NegativeStockProcess";
            this.DataGridViewTextBoxColumn75.HeaderText = "NegativeStockProcess";
            this.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75";
            this.DataGridViewTextBoxColumn75.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn76
            // 
            this.DataGridViewTextBoxColumn76.DataPropertyName = "DefaultPrintTemplate";
            this.DataGridViewTextBoxColumn76.HeaderText = "DefaultPrintTemplate";
            this.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76";
            this.DataGridViewTextBoxColumn76.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn77
            // 
            this.DataGridViewTextBoxColumn77.DataPropertyName = "VoucherHead";
            this.DataGridViewTextBoxColumn77.HeaderText = "VoucherHead";
            this.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77";
            this.DataGridViewTextBoxColumn77.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn78
            // 
            this.DataGridViewTextBoxColumn78.DataPropertyName = "VCToHead";
            this.DataGridViewTextBoxColumn78.HeaderText = "VCToHead";
            this.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78";
            this.DataGridViewTextBoxColumn78.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn79
            // 
            this.DataGridViewTextBoxColumn79.DataPropertyName = "VCNoHead";
            this.DataGridViewTextBoxColumn79.HeaderText = "VCNoHead";
            this.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79";
            this.DataGridViewTextBoxColumn79.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn80
            // 
            this.DataGridViewTextBoxColumn80.DataPropertyName = "Prefix";
            this.DataGridViewTextBoxColumn80.HeaderText = "Prefix";
            this.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80";
            this.DataGridViewTextBoxColumn80.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn81
            // 
            this.DataGridViewTextBoxColumn81.DataPropertyName = "Suffix";
            this.DataGridViewTextBoxColumn81.HeaderText = "Suffix";
            this.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81";
            this.DataGridViewTextBoxColumn81.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn82
            // 
            this.DataGridViewTextBoxColumn82.DataPropertyName = "LastINVNo";
            this.DataGridViewTextBoxColumn82.HeaderText = "LastINVNo";
            this.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82";
            this.DataGridViewTextBoxColumn82.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn83
            // 
            this.DataGridViewTextBoxColumn83.DataPropertyName = "TandC";
            this.DataGridViewTextBoxColumn83.HeaderText = "TandC";
            this.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83";
            this.DataGridViewTextBoxColumn83.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn84
            // 
            this.DataGridViewTextBoxColumn84.DataPropertyName = "DefPriceList";
            this.DataGridViewTextBoxColumn84.HeaderText = "DefPriceList";
            this.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84";
            this.DataGridViewTextBoxColumn84.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn85
            // 
            this.DataGridViewTextBoxColumn85.DataPropertyName = "DefEmployee";
            this.DataGridViewTextBoxColumn85.HeaderText = "DefEmployee";
            this.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85";
            this.DataGridViewTextBoxColumn85.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn86
            // 
            this.DataGridViewTextBoxColumn86.DataPropertyName = "DefMOP";
            this.DataGridViewTextBoxColumn86.HeaderText = "DefMOP";
            this.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86";
            this.DataGridViewTextBoxColumn86.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn87
            // 
            this.DataGridViewTextBoxColumn87.DataPropertyName = "WSearchItemName";
            this.DataGridViewTextBoxColumn87.HeaderText = "WSearchItemName";
            this.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87";
            this.DataGridViewTextBoxColumn87.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn88
            // 
            this.DataGridViewTextBoxColumn88.DataPropertyName = "WSearchDefLang";
            this.DataGridViewTextBoxColumn88.HeaderText = "WSearchDefLang";
            this.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88";
            this.DataGridViewTextBoxColumn88.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn89
            // 
            this.DataGridViewTextBoxColumn89.DataPropertyName = "WSearchItemCode";
            this.DataGridViewTextBoxColumn89.HeaderText = "WSearchItemCode";
            this.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89";
            this.DataGridViewTextBoxColumn89.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn90
            // 
            this.DataGridViewTextBoxColumn90.DataPropertyName = "WSearchBarcode";
            this.DataGridViewTextBoxColumn90.HeaderText = "WSearchBarcode";
            this.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90";
            this.DataGridViewTextBoxColumn90.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn91
            // 
            this.DataGridViewTextBoxColumn91.DataPropertyName = "WSearchCost";
            this.DataGridViewTextBoxColumn91.HeaderText = "WSearchCost";
            this.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91";
            this.DataGridViewTextBoxColumn91.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn92
            // 
            this.DataGridViewTextBoxColumn92.DataPropertyName = "WSearchRetail";
            this.DataGridViewTextBoxColumn92.HeaderText = "WSearchRetail";
            this.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92";
            this.DataGridViewTextBoxColumn92.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn93
            // 
            this.DataGridViewTextBoxColumn93.DataPropertyName = "WSearchWholeSale";
            this.DataGridViewTextBoxColumn93.HeaderText = "WSearchWholeSale";
            this.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93";
            this.DataGridViewTextBoxColumn93.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn94
            // 
            this.DataGridViewTextBoxColumn94.DataPropertyName = "WSearchMRP";
            this.DataGridViewTextBoxColumn94.HeaderText = "WSearchMRP";
            this.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94";
            this.DataGridViewTextBoxColumn94.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn95
            // 
            this.DataGridViewTextBoxColumn95.DataPropertyName = "LastVcNoB";
            this.DataGridViewTextBoxColumn95.HeaderText = "LastVcNoB";
            this.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95";
            this.DataGridViewTextBoxColumn95.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn96
            // 
            this.DataGridViewTextBoxColumn96.DataPropertyName = "TaxCalcMode";
            this.DataGridViewTextBoxColumn96.HeaderText = "TaxCalcMode";
            this.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96";
            this.DataGridViewTextBoxColumn96.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn97
            // 
            this.DataGridViewTextBoxColumn97.DataPropertyName = "WItemDescription";
            this.DataGridViewTextBoxColumn97.HeaderText = "WItemDescription";
            this.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97";
            this.DataGridViewTextBoxColumn97.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn98
            // 
            this.DataGridViewTextBoxColumn98.DataPropertyName = "WImportingReference";
            this.DataGridViewTextBoxColumn98.HeaderText = "WImportingReference";
            this.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98";
            this.DataGridViewTextBoxColumn98.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn99
            // 
            this.DataGridViewTextBoxColumn99.DataPropertyName = "WPartyItemReference";
            this.DataGridViewTextBoxColumn99.HeaderText = "WPartyItemReference";
            this.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99";
            this.DataGridViewTextBoxColumn99.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn100
            // 
            this.DataGridViewTextBoxColumn100.DataPropertyName = "WWarranty";
            this.DataGridViewTextBoxColumn100.HeaderText = "WWarranty";
            this.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100";
            this.DataGridViewTextBoxColumn100.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn101
            // 
            this.DataGridViewTextBoxColumn101.DataPropertyName = "WCountryOfOrigin";
            this.DataGridViewTextBoxColumn101.HeaderText = "WCountryOfOrigin";
            this.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101";
            this.DataGridViewTextBoxColumn101.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn102
            // 
            this.DataGridViewTextBoxColumn102.DataPropertyName = "WCustomize1";
            this.DataGridViewTextBoxColumn102.HeaderText = "WCustomize1";
            this.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102";
            this.DataGridViewTextBoxColumn102.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn103
            // 
            this.DataGridViewTextBoxColumn103.DataPropertyName = "WCustomize2";
            this.DataGridViewTextBoxColumn103.HeaderText = "WCustomize2";
            this.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103";
            this.DataGridViewTextBoxColumn103.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn104
            // 
            this.DataGridViewTextBoxColumn104.DataPropertyName = "WCustomize3";
            this.DataGridViewTextBoxColumn104.HeaderText = "WCustomize3";
            this.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104";
            this.DataGridViewTextBoxColumn104.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn105
            // 
            this.DataGridViewTextBoxColumn105.DataPropertyName = "DefaultStkLocation";
            this.DataGridViewTextBoxColumn105.HeaderText = "DefaultStkLocation";
            this.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105";
            this.DataGridViewTextBoxColumn105.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn106
            // 
            this.DataGridViewTextBoxColumn106.DataPropertyName = "MinMaxPriceVouchers";
            this.DataGridViewTextBoxColumn106.HeaderText = "MinMaxPriceVouchers";
            this.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106";
            this.DataGridViewTextBoxColumn106.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn107
            // 
            this.DataGridViewTextBoxColumn107.DataPropertyName = "SMSSendingMode";
            this.DataGridViewTextBoxColumn107.HeaderText = "SMSSendingMode";
            this.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107";
            this.DataGridViewTextBoxColumn107.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn108
            // 
            this.DataGridViewTextBoxColumn108.DataPropertyName = "DefTAXCatShortNo";
            this.DataGridViewTextBoxColumn108.HeaderText = "DefTAXCatShortNo";
            this.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108";
            this.DataGridViewTextBoxColumn108.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn109
            // 
            this.DataGridViewTextBoxColumn109.DataPropertyName = "SMSTemplateID";
            this.DataGridViewTextBoxColumn109.HeaderText = "SMSTemplateID";
            this.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109";
            this.DataGridViewTextBoxColumn109.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn110
            // 
            this.DataGridViewTextBoxColumn110.DataPropertyName = "WUpdRetailPricePer";
            this.DataGridViewTextBoxColumn110.HeaderText = "WUpdRetailPricePer";
            this.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110";
            this.DataGridViewTextBoxColumn110.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn111
            // 
            this.DataGridViewTextBoxColumn111.DataPropertyName = "WUpdRetailPriceAmt";
            this.DataGridViewTextBoxColumn111.HeaderText = "WUpdRetailPriceAmt";
            this.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111";
            this.DataGridViewTextBoxColumn111.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn112
            // 
            this.DataGridViewTextBoxColumn112.DataPropertyName = "WUpdWholesalePricePer";
            this.DataGridViewTextBoxColumn112.HeaderText = "WUpdWholesalePricePer";
            this.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112";
            this.DataGridViewTextBoxColumn112.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn113
            // 
            this.DataGridViewTextBoxColumn113.DataPropertyName = "WUpdWholesalePriceAmt";
            this.DataGridViewTextBoxColumn113.HeaderText = "WUpdWholesalePriceAmt";
            this.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113";
            this.DataGridViewTextBoxColumn113.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn114
            // 
            this.DataGridViewTextBoxColumn114.DataPropertyName = "WUpdMRPPer";
            this.DataGridViewTextBoxColumn114.HeaderText = "WUpdMRPPer";
            this.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114";
            this.DataGridViewTextBoxColumn114.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn115
            // 
            this.DataGridViewTextBoxColumn115.DataPropertyName = "WUpdMRPAmt";
            this.DataGridViewTextBoxColumn115.HeaderText = "WUpdMRPAmt";
            this.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115";
            this.DataGridViewTextBoxColumn115.ReadOnly = true;
            // 
            // DataGridViewImageColumn2
            // 
            this.DataGridViewImageColumn2.DataPropertyName = "VoucherQRcode";
            this.DataGridViewImageColumn2.HeaderText = "VoucherQRcode";
            this.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2";
            this.DataGridViewImageColumn2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn116
            // 
            this.DataGridViewTextBoxColumn116.DataPropertyName = "DefaultSearchFocus";
            this.DataGridViewTextBoxColumn116.HeaderText = "DefaultSearchFocus";
            this.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116";
            this.DataGridViewTextBoxColumn116.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn117
            // 
            this.DataGridViewTextBoxColumn117.DataPropertyName = "PrintPageSize";
            this.DataGridViewTextBoxColumn117.HeaderText = "PrintPageSize";
            this.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117";
            this.DataGridViewTextBoxColumn117.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn118
            // 
            this.DataGridViewTextBoxColumn118.DataPropertyName = "PageSizeTemplate";
            this.DataGridViewTextBoxColumn118.HeaderText = "PageSizeTemplate";
            this.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118";
            this.DataGridViewTextBoxColumn118.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn119
            // 
            this.DataGridViewTextBoxColumn119.DataPropertyName = "PrintWidth";
            this.DataGridViewTextBoxColumn119.HeaderText = "PrintWidth";
            this.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119";
            this.DataGridViewTextBoxColumn119.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn120
            // 
            this.DataGridViewTextBoxColumn120.DataPropertyName = "PrintHeight";
            this.DataGridViewTextBoxColumn120.HeaderText = "PrintHeight";
            this.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120";
            this.DataGridViewTextBoxColumn120.ReadOnly = true;
            // 
            // Button64
            // 
            this.Button64.BackColor = System.Drawing.Color.Teal;
            this.Button64.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button64.FlatAppearance.BorderSize = 0;
            this.Button64.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button64.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button64.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button64.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button64.ForeColor = System.Drawing.Color.White;
            this.Button64.Location = new System.Drawing.Point(17, 445);
            this.Button64.Name = "Button64";
            this.Button64.Size = new System.Drawing.Size(455, 20);
            this.Button64.TabIndex = 553;
            this.Button64.Text = "Terms And Conditions";
            this.Button64.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button64.UseVisualStyleBackColor = false;
            // 
            // TandCTextBox
            // 
            this.TandCTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "TandC", true));
            this.TandCTextBox.Location = new System.Drawing.Point(17, 465);
            this.TandCTextBox.Multiline = true;
            this.TandCTextBox.Name = "TandCTextBox";
            this.TandCTextBox.Size = new System.Drawing.Size(455, 93);
            this.TandCTextBox.TabIndex = 552;
            // 
            // Button47
            // 
            this.Button47.BackColor = System.Drawing.Color.Teal;
            this.Button47.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button47.FlatAppearance.BorderSize = 0;
            this.Button47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button47.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button47.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button47.ForeColor = System.Drawing.Color.White;
            this.Button47.Location = new System.Drawing.Point(17, 340);
            this.Button47.Name = "Button47";
            this.Button47.Size = new System.Drawing.Size(174, 20);
            this.Button47.TabIndex = 549;
            this.Button47.Text = "After Voucher No. (Suffix)";
            this.Button47.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button47.UseVisualStyleBackColor = false;
            // 
            // Button48
            // 
            this.Button48.BackColor = System.Drawing.Color.Teal;
            this.Button48.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button48.FlatAppearance.BorderSize = 0;
            this.Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button48.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button48.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button48.ForeColor = System.Drawing.Color.White;
            this.Button48.Location = new System.Drawing.Point(17, 314);
            this.Button48.Name = "Button48";
            this.Button48.Size = new System.Drawing.Size(174, 20);
            this.Button48.TabIndex = 548;
            this.Button48.Text = "Before Voucher  No. (Prefix)";
            this.Button48.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button48.UseVisualStyleBackColor = false;
            // 
            // Button51
            // 
            this.Button51.BackColor = System.Drawing.Color.Teal;
            this.Button51.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button51.FlatAppearance.BorderSize = 0;
            this.Button51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button51.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button51.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button51.ForeColor = System.Drawing.Color.White;
            this.Button51.Location = new System.Drawing.Point(17, 262);
            this.Button51.Name = "Button51";
            this.Button51.Size = new System.Drawing.Size(174, 20);
            this.Button51.TabIndex = 545;
            this.Button51.Text = "Voucher Head";
            this.Button51.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button51.UseVisualStyleBackColor = false;
            // 
            // VoucherHeadTextBox
            // 
            this.VoucherHeadTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "VoucherHead", true));
            this.VoucherHeadTextBox.Location = new System.Drawing.Point(190, 262);
            this.VoucherHeadTextBox.Name = "VoucherHeadTextBox";
            this.VoucherHeadTextBox.Size = new System.Drawing.Size(282, 20);
            this.VoucherHeadTextBox.TabIndex = 538;
            // 
            // PrefixTextBox
            // 
            this.PrefixTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "Prefix", true));
            this.PrefixTextBox.Location = new System.Drawing.Point(190, 314);
            this.PrefixTextBox.Name = "PrefixTextBox";
            this.PrefixTextBox.Size = new System.Drawing.Size(83, 20);
            this.PrefixTextBox.TabIndex = 541;
            // 
            // SuffixTextBox
            // 
            this.SuffixTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "Suffix", true));
            this.SuffixTextBox.Location = new System.Drawing.Point(190, 340);
            this.SuffixTextBox.Name = "SuffixTextBox";
            this.SuffixTextBox.Size = new System.Drawing.Size(83, 20);
            this.SuffixTextBox.TabIndex = 542;
            // 
            // VCNoHeadTextBox
            // 
            this.VCNoHeadTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", this.VoucherSettingTBLBindingSource, "VCNoHead", true));
            this.VCNoHeadTextBox.Location = new System.Drawing.Point(190, 288);
            this.VCNoHeadTextBox.Name = "VCNoHeadTextBox";
            this.VCNoHeadTextBox.Size = new System.Drawing.Size(282, 20);
            this.VCNoHeadTextBox.TabIndex = 540;
            // 
            // Button49
            // 
            this.Button49.BackColor = System.Drawing.Color.Teal;
            this.Button49.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button49.FlatAppearance.BorderSize = 0;
            this.Button49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal;
            this.Button49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal;
            this.Button49.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button49.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button49.ForeColor = System.Drawing.Color.White;
            this.Button49.Location = new System.Drawing.Point(17, 288);
            this.Button49.Name = "Button49";
            this.Button49.Size = new System.Drawing.Size(174, 20);
            this.Button49.TabIndex = 547;
            this.Button49.Text = "Voucher No Head";
            this.Button49.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            this.Button49.UseVisualStyleBackColor = false;
            // 
            // Button4
            // 
            this.Button4.BackColor = System.Drawing.Color.Teal;
            this.Button4.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White;
            this.Button4.FlatAppearance.BorderSize = 0;
            this.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.Button4.FlatStyle = global::System.Windows.Forms.FlatStyle.Flat;
            this.Button4.Font = new System.Drawing.Font("Arial", 14.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.Button4.ForeColor = System.Drawing.Color.White;
            this.Button4.Location = new System.Drawing.Point(411, 0);
            this.Button4.Name = "Button4";
            this.Button4.Size = new System.Drawing.Size(79, 33);
            this.Button4.TabIndex = 554;
            this.Button4.Text = "X";
            this.Button4.UseVisualStyleBackColor = false;
            // 
            // MoveLbl
            // 
            this.MoveLbl.BackColor = System.Drawing.Color.Teal;
            this.MoveLbl.Dock = global::System.Windows.Forms.DockStyle.Top;
            this.MoveLbl.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, Conversions.ToByte(0));
            this.MoveLbl.ForeColor = System.Drawing.Color.White;
            this.MoveLbl.Location = new System.Drawing.Point(0, 0);
            this.MoveLbl.Name = "MoveLbl";
            this.MoveLbl.Size = new System.Drawing.Size(490, 33);
            this.MoveLbl.TabIndex = 555;
            this.MoveLbl.Text = "  Print Settings";
            this.MoveLbl.TextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // TransactionsPrintSettings
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.SystemColors.InactiveCaption;
            this.ClientSize = new System.Drawing.Size(490, 611);
            this.Controls.Add(Button4);
            this.Controls.Add(MoveLbl);
            this.Controls.Add(Button64);
            this.Controls.Add(TandCTextBox);
            this.Controls.Add(Button47);
            this.Controls.Add(Button48);
            this.Controls.Add(Button49);
            this.Controls.Add(Button51);
            this.Controls.Add(VoucherHeadTextBox);
            this.Controls.Add(VCNoHeadTextBox);
            this.Controls.Add(PrefixTextBox);
            this.Controls.Add(SuffixTextBox);
            this.Controls.Add(VoucherSettingTBLDataGridView);
            this.Controls.Add(vouchername);
            this.Controls.Add(ViewReport);
            this.Controls.Add(Button34);
            this.Controls.Add(Button33);
            this.Controls.Add(Button32);
            this.Controls.Add(CompLocationTextBox);
            this.Controls.Add(CompEmailTextBox);
            this.Controls.Add(CompContactNoTextBox);
            this.Controls.Add(Button13);
            this.Controls.Add(BranchCmb);
            this.Controls.Add(ComAddressTextBox);
            this.Controls.Add(ComTaxNoTextBox);
            this.Controls.Add(ComNameTextBox);
            this.Controls.Add(Button1);
            this.Controls.Add(Button6);
            this.Controls.Add(ComLogoPictureBox);
            this.Controls.Add(Button3);
            this.Controls.Add(CompanyTBLDataGridView);
            this.Controls.Add(CompanyTBLBindingNavigator);
            this.Controls.Add(LinkLabel1);
            this.FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.None;
            this.Icon = (global::System.Drawing.Icon)resources.GetObject("$this.Icon");
            this.Name = "TransactionsPrintSettings";
            this.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "TransactionsPrintSettings";
            ((global::System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)this.CompanyTBLBindingSource).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)this.CompanyTBLBindingNavigator).EndInit();
            this.CompanyTBLBindingNavigator.ResumeLayout(false);
            this.CompanyTBLBindingNavigator.PerformLayout();
            ((global::System.ComponentModel.ISupportInitialize)this.CompanyTBLDataGridView).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)this.ComLogoPictureBox).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)this.VoucherSettingTBLBindingSource).EndInit();
            ((global::System.ComponentModel.ISupportInitialize)this.VoucherSettingTBLDataGridView).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
