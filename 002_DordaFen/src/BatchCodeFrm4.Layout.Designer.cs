using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using Microsoft.VisualBasic.CompilerServices;
using System.Windows.Forms;
using System.Drawing.Drawing2D;
using System.Drawing.Printing;
using Microsoft.Reporting.WinForms;
using Microsoft.VisualBasic;
using System.Data.SqlClient;
using Microsoft.VisualBasic.PowerPacks;

namespace DordaFen
{
	public partial class BatchCodeFrm4 : Form
	{
		
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.Windows.Forms.Label ItemRetailPlusTaxLabel;
			System.Windows.Forms.Label ItemCGSTPerLabel;
			System.Windows.Forms.Label ItemSGSTPerLabel;
			System.Windows.Forms.Label ItemSalesVatPerLabel;
			System.Windows.Forms.Label ItemSaleRateLabel;
			System.Windows.Forms.Label BatchRetailLabel;
			System.Windows.Forms.Label BatchRetailPlusTaxLabel;
			System.Windows.Forms.Label Label5;
			System.Windows.Forms.Label Label10;
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(BatchCodeFrm4));
			Microsoft.Reporting.WinForms.ReportDataSource reportDataSource1 = new Microsoft.Reporting.WinForms.ReportDataSource();
			Microsoft.Reporting.WinForms.ReportDataSource reportDataSource2 = new Microsoft.Reporting.WinForms.ReportDataSource();
			Microsoft.Reporting.WinForms.ReportDataSource reportDataSource3 = new Microsoft.Reporting.WinForms.ReportDataSource();
			Microsoft.Reporting.WinForms.ReportDataSource reportDataSource4 = new Microsoft.Reporting.WinForms.ReportDataSource();
			this.BarcodeImageTblBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.DordaFenDBDataSet = new DordaFenDBDataSet();
			this.CompanyTBLBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.ItemHeadTblBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.BatchHeadBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.CompanyTBLTableAdapter = new DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter();
			this.TableAdapterManager = new DordaFenDBDataSetTableAdapters.TableAdapterManager();
			this.BarcodeImageTblTableAdapter = new DordaFenDBDataSetTableAdapters.BarcodeImageTblTableAdapter();
			this.BatchHeadTableAdapter = new DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter();
			this.ItemHeadTblTableAdapter = new DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter();
			this.CompanyTBLBindingNavigator = new System.Windows.Forms.BindingNavigator(this.components);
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
			this.CompanyTBLBindingNavigatorSaveItem = new System.Windows.Forms.ToolStripButton();
			this.CompanyTBLDataGridView = new System.Windows.Forms.DataGridView();
			this.DataGridViewTextBoxColumn1 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn2 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn3 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn4 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn5 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn6 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewImageColumn1 = new System.Windows.Forms.DataGridViewImageColumn();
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
			this.ItemHeadTblDataGridView = new System.Windows.Forms.DataGridView();
			this.DataGridViewTextBoxColumn23 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn24 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn25 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn26 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn27 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn28 = new System.Windows.Forms.DataGridViewTextBoxColumn();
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
			this.DataGridViewImageColumn2 = new System.Windows.Forms.DataGridViewImageColumn();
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
			this.DataGridViewTextBoxColumn62 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn63 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn64 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn65 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn66 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn67 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn68 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn69 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn70 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.ItemRetailPlusTax = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.BarcodeImageTblDataGridView = new System.Windows.Forms.DataGridView();
			this.DataGridViewTextBoxColumn71 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewImageColumn3 = new System.Windows.Forms.DataGridViewImageColumn();
			this.ItemCodeTxt = new System.Windows.Forms.TextBox();
			this.Label8 = new System.Windows.Forms.Label();
			this.Label7 = new System.Windows.Forms.Label();
			this.PrintHeightTextBox = new System.Windows.Forms.TextBox();
			this.PrintWidthTextBox = new System.Windows.Forms.TextBox();
			this.ComboBox2 = new System.Windows.Forms.ComboBox();
			this.MoreTemplate = new System.Windows.Forms.LinkLabel();
			this.Button3 = new System.Windows.Forms.Button();
			this.BatchHeadDataGridView = new System.Windows.Forms.DataGridView();
			this.DataGridViewTextBoxColumn72 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn73 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn74 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn75 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn76 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn77 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn78 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn79 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn80 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn81 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn82 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn83 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn84 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn85 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.DataGridViewTextBoxColumn86 = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.BatchRetailPlusTax = new System.Windows.Forms.DataGridViewTextBoxColumn();
			this.ReportViewer3 = new Microsoft.Reporting.WinForms.ReportViewer();
			this.ViewReport = new System.Windows.Forms.Button();
			this.ContextMenuStrip1 = new System.Windows.Forms.ContextMenuStrip(this.components);
			this.ReDesignTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.CopyTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.DeleteTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.RefreshTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.DownloadTemplatesToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.ImportTemplateToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.Label6 = new System.Windows.Forms.Label();
			this.PageSizeTemplateComboBox = new System.Windows.Forms.ComboBox();
			this.Button4 = new System.Windows.Forms.Button();
			this.MoveLbl = new System.Windows.Forms.Label();
			this.RectangleShape2 = new Microsoft.VisualBasic.PowerPacks.RectangleShape();
			this.ShapeContainer1 = new Microsoft.VisualBasic.PowerPacks.ShapeContainer();
			this.Panel1 = new System.Windows.Forms.Panel();
			this.Panel3 = new System.Windows.Forms.Panel();
			this.PrinerCombo = new System.Windows.Forms.ComboBox();
			this.QtyTxt = new System.Windows.Forms.TextBox();
			this.RadioButton2 = new System.Windows.Forms.RadioButton();
			this.RadioButton1 = new System.Windows.Forms.RadioButton();
			this.Label3 = new System.Windows.Forms.Label();
			this.Label2 = new System.Windows.Forms.Label();
			this.PrintTools = new System.Windows.Forms.CheckBox();
			this.Label1 = new System.Windows.Forms.Label();
			this.Timer1 = new System.Windows.Forms.Timer(this.components);
			this.BatchTxt = new System.Windows.Forms.TextBox();
			this.ItemRetailPlusTaxTextBox = new System.Windows.Forms.TextBox();
			this.ItemCGSTPerTextBox = new System.Windows.Forms.TextBox();
			this.ItemSGSTPerTextBox = new System.Windows.Forms.TextBox();
			this.ItemSalesVatPerTextBox = new System.Windows.Forms.TextBox();
			this.ItemSaleRateTextBox = new System.Windows.Forms.TextBox();
			this.BatchRetailTextBox = new System.Windows.Forms.TextBox();
			this.BatchRetailPlusTaxTextBox = new System.Windows.Forms.TextBox();
			this.BatchLabelPrintTimer = new System.Windows.Forms.Timer(this.components);
			ItemRetailPlusTaxLabel = new System.Windows.Forms.Label();
			ItemCGSTPerLabel = new System.Windows.Forms.Label();
			ItemSGSTPerLabel = new System.Windows.Forms.Label();
			ItemSalesVatPerLabel = new System.Windows.Forms.Label();
			ItemSaleRateLabel = new System.Windows.Forms.Label();
			BatchRetailLabel = new System.Windows.Forms.Label();
			BatchRetailPlusTaxLabel = new System.Windows.Forms.Label();
			Label5 = new System.Windows.Forms.Label();
			Label10 = new System.Windows.Forms.Label();
			((System.ComponentModel.ISupportInitialize)this.BarcodeImageTblBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.CompanyTBLBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.ItemHeadTblBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.BatchHeadBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.CompanyTBLBindingNavigator).BeginInit();
			this.CompanyTBLBindingNavigator.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.CompanyTBLDataGridView).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.ItemHeadTblDataGridView).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.BarcodeImageTblDataGridView).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.BatchHeadDataGridView).BeginInit();
			this.ContextMenuStrip1.SuspendLayout();
			this.Panel1.SuspendLayout();
			this.Panel3.SuspendLayout();
			this.SuspendLayout();
			// 
			// ItemRetailPlusTaxLabel
			// 
			ItemRetailPlusTaxLabel.AutoSize = true;
			ItemRetailPlusTaxLabel.Location = new System.Drawing.Point(1054, 525);
			ItemRetailPlusTaxLabel.Name = "ItemRetailPlusTaxLabel";
			ItemRetailPlusTaxLabel.Size = new System.Drawing.Size(104, 13);
			ItemRetailPlusTaxLabel.TabIndex = 418;
			ItemRetailPlusTaxLabel.Text = "Item Retail Plus Tax:";
			// 
			// ItemCGSTPerLabel
			// 
			ItemCGSTPerLabel.AutoSize = true;
			ItemCGSTPerLabel.Location = new System.Drawing.Point(1080, 499);
			ItemCGSTPerLabel.Name = "ItemCGSTPerLabel";
			ItemCGSTPerLabel.Size = new System.Drawing.Size(78, 13);
			ItemCGSTPerLabel.TabIndex = 419;
			ItemCGSTPerLabel.Text = "Item CGSTPer:";
			// 
			// ItemSGSTPerLabel
			// 
			ItemSGSTPerLabel.AutoSize = true;
			ItemSGSTPerLabel.Location = new System.Drawing.Point(1080, 473);
			ItemSGSTPerLabel.Name = "ItemSGSTPerLabel";
			ItemSGSTPerLabel.Size = new System.Drawing.Size(78, 13);
			ItemSGSTPerLabel.TabIndex = 420;
			ItemSGSTPerLabel.Text = "Item SGSTPer:";
			// 
			// ItemSalesVatPerLabel
			// 
			ItemSalesVatPerLabel.AutoSize = true;
			ItemSalesVatPerLabel.Location = new System.Drawing.Point(1061, 447);
			ItemSalesVatPerLabel.Name = "ItemSalesVatPerLabel";
			ItemSalesVatPerLabel.Size = new System.Drawing.Size(97, 13);
			ItemSalesVatPerLabel.TabIndex = 421;
			ItemSalesVatPerLabel.Text = "Item Sales Vat Per:";
			// 
			// ItemSaleRateLabel
			// 
			ItemSaleRateLabel.AutoSize = true;
			ItemSaleRateLabel.Location = new System.Drawing.Point(1078, 421);
			ItemSaleRateLabel.Name = "ItemSaleRateLabel";
			ItemSaleRateLabel.Size = new System.Drawing.Size(80, 13);
			ItemSaleRateLabel.TabIndex = 422;
			ItemSaleRateLabel.Text = "Item Sale Rate:";
			// 
			// BatchRetailLabel
			// 
			BatchRetailLabel.AutoSize = true;
			BatchRetailLabel.Location = new System.Drawing.Point(1108, 563);
			BatchRetailLabel.Name = "BatchRetailLabel";
			BatchRetailLabel.Size = new System.Drawing.Size(68, 13);
			BatchRetailLabel.TabIndex = 0;
			BatchRetailLabel.Text = "Batch Retail:";
			// 
			// BatchRetailPlusTaxLabel
			// 
			BatchRetailPlusTaxLabel.AutoSize = true;
			BatchRetailPlusTaxLabel.Location = new System.Drawing.Point(1064, 589);
			BatchRetailPlusTaxLabel.Name = "BatchRetailPlusTaxLabel";
			BatchRetailPlusTaxLabel.Size = new System.Drawing.Size(112, 13);
			BatchRetailPlusTaxLabel.TabIndex = 0;
			BatchRetailPlusTaxLabel.Text = "Batch Retail Plus Tax:";
			// 
			// Label5
			// 
			Label5.AutoSize = true;
			Label5.ForeColor = System.Drawing.Color.White;
			Label5.Location = new System.Drawing.Point(219, 4);
			Label5.Name = "Qty";
			Label5.Size = new System.Drawing.Size(23, 13);
			Label5.TabIndex = 425;
			Label5.Text = "Qty";
			// 
			// Label10
			// 
			Label10.AutoSize = true;
			Label10.ForeColor = System.Drawing.Color.White;
			Label10.Location = new System.Drawing.Point(2, 4);
			Label10.Name = "Label5";
			Label10.Size = new System.Drawing.Size(37, 13);
			Label10.TabIndex = 424;
			Label10.Text = "Printer";
			// 
			// BarcodeImageTblBindingSource
			// 
			this.BarcodeImageTblBindingSource.DataMember = "BarcodeImageTbl";
			this.BarcodeImageTblBindingSource.DataSource = this.DordaFenDBDataSet;
			// 
			// DordaFenDBDataSet
			// 
			this.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet";
			this.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
			// 
			// CompanyTBLBindingSource
			// 
			this.CompanyTBLBindingSource.DataMember = "CompanyTBL";
			this.CompanyTBLBindingSource.DataSource = this.DordaFenDBDataSet;
			// 
			// ItemHeadTblBindingSource
			// 
			this.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl";
			this.ItemHeadTblBindingSource.DataSource = this.DordaFenDBDataSet;
			// 
			// BatchHeadBindingSource
			// 
			this.BatchHeadBindingSource.DataMember = "BatchHead";
			this.BatchHeadBindingSource.DataSource = this.DordaFenDBDataSet;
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
			this.TableAdapterManager.AlternativeItemsTableAdapter = null;
			this.TableAdapterManager.AreaPartyTBLTableAdapter = null;
			this.TableAdapterManager.AttachDocTblTableAdapter = null;
			this.TableAdapterManager.BackupDataSetBeforeUpdate = false;
			this.TableAdapterManager.BalanceSheetAssetsTableAdapter = null;
			this.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = null;
			this.TableAdapterManager.BarcodeImageTblTableAdapter = this.BarcodeImageTblTableAdapter;
			this.TableAdapterManager.BatchAutoGenTableAdapter = null;
			this.TableAdapterManager.BatchHeadTableAdapter = this.BatchHeadTableAdapter;
			this.TableAdapterManager.BranchHeadTblTableAdapter = null;
			this.TableAdapterManager.BudgetAssignTableAdapter = null;
			this.TableAdapterManager.BudgetMainTableAdapter = null;
			this.TableAdapterManager.BVSettleTableAdapter = null;
			this.TableAdapterManager.CategoryHeadTableAdapter = null;
			this.TableAdapterManager.CLTraItmRptTableAdapter = null;
			this.TableAdapterManager.CLTraSingleRptTableAdapter = null;
			this.TableAdapterManager.CompanyTBLTableAdapter = this.CompanyTBLTableAdapter;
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
			this.TableAdapterManager.InquiryListTblTableAdapter = null;
			this.TableAdapterManager.InquiryStatusTblTableAdapter = null;
			this.TableAdapterManager.ItemAddonsTableAdapter = null;
			this.TableAdapterManager.ItemDescriptionTableAdapter = null;
			this.TableAdapterManager.ItemGroupTblTableAdapter = null;
			this.TableAdapterManager.ItemHeadSettingsTableAdapter = null;
			this.TableAdapterManager.ItemHeadTblTableAdapter = this.ItemHeadTblTableAdapter;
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
			this.TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
			this.TableAdapterManager.UserAcc2TableAdapter = null;
			this.TableAdapterManager.UsrPrmissTableAdapter = null;
			this.TableAdapterManager.VCRefHeadTableAdapter = null;
			this.TableAdapterManager.VoucherNamesTBLTableAdapter = null;
			this.TableAdapterManager.VoucherSettingTBLTableAdapter = null;
			this.TableAdapterManager.ZPOSReportTableAdapter = null;
			// 
			// BarcodeImageTblTableAdapter
			// 
			this.BarcodeImageTblTableAdapter.ClearBeforeFill = true;
			// 
			// BatchHeadTableAdapter
			// 
			this.BatchHeadTableAdapter.ClearBeforeFill = true;
			// 
			// ItemHeadTblTableAdapter
			// 
			this.ItemHeadTblTableAdapter.ClearBeforeFill = true;
			// 
			// CompanyTBLBindingNavigator
			// 
			this.CompanyTBLBindingNavigator.AddNewItem = this.BindingNavigatorAddNewItem;
			this.CompanyTBLBindingNavigator.BindingSource = this.CompanyTBLBindingSource;
			this.CompanyTBLBindingNavigator.CountItem = this.BindingNavigatorCountItem;
			this.CompanyTBLBindingNavigator.DeleteItem = this.BindingNavigatorDeleteItem;
			this.CompanyTBLBindingNavigator.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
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
            this.CompanyTBLBindingNavigatorSaveItem});
			this.CompanyTBLBindingNavigator.Location = new System.Drawing.Point(0, 0);
			this.CompanyTBLBindingNavigator.MoveFirstItem = this.BindingNavigatorMoveFirstItem;
			this.CompanyTBLBindingNavigator.MoveLastItem = this.BindingNavigatorMoveLastItem;
			this.CompanyTBLBindingNavigator.MoveNextItem = this.BindingNavigatorMoveNextItem;
			this.CompanyTBLBindingNavigator.MovePreviousItem = this.BindingNavigatorMovePreviousItem;
			this.CompanyTBLBindingNavigator.Name = "CompanyTBLBindingNavigator";
			this.CompanyTBLBindingNavigator.PositionItem = this.BindingNavigatorPositionItem;
			this.CompanyTBLBindingNavigator.Size = new System.Drawing.Size(800, 25);
			this.CompanyTBLBindingNavigator.TabIndex = 0;
			this.CompanyTBLBindingNavigator.Text = "BindingNavigator1";
			this.CompanyTBLBindingNavigator.Visible = false;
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
			// CompanyTBLBindingNavigatorSaveItem
			// 
			this.CompanyTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image;
			this.CompanyTBLBindingNavigatorSaveItem.Image = ((System.Drawing.Image)(resources.GetObject("CompanyTBLBindingNavigatorSaveItem.Image")));
			this.CompanyTBLBindingNavigatorSaveItem.Name = "CompanyTBLBindingNavigatorSaveItem";
			this.CompanyTBLBindingNavigatorSaveItem.Size = new System.Drawing.Size(23, 22);
			this.CompanyTBLBindingNavigatorSaveItem.Text = "Save Data";
			// 
			// CompanyTBLDataGridView
			// 
			this.CompanyTBLDataGridView.AllowUserToAddRows = false;
			this.CompanyTBLDataGridView.AllowUserToDeleteRows = false;
			this.CompanyTBLDataGridView.AutoGenerateColumns = false;
			this.CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.CompanyTBLDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn1,
            this.DataGridViewTextBoxColumn2,
            this.DataGridViewTextBoxColumn3,
            this.DataGridViewTextBoxColumn4,
            this.DataGridViewTextBoxColumn5,
            this.DataGridViewTextBoxColumn6,
            this.DataGridViewImageColumn1,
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
            this.DataGridViewTextBoxColumn22});
			this.CompanyTBLDataGridView.DataSource = this.CompanyTBLBindingSource;
			this.CompanyTBLDataGridView.Location = new System.Drawing.Point(1062, 91);
			this.CompanyTBLDataGridView.Name = "CompanyTBLDataGridView";
			this.CompanyTBLDataGridView.ReadOnly = true;
			this.CompanyTBLDataGridView.Size = new System.Drawing.Size(300, 68);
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
			// ItemHeadTblDataGridView
			// 
			this.ItemHeadTblDataGridView.AllowUserToAddRows = false;
			this.ItemHeadTblDataGridView.AllowUserToDeleteRows = false;
			this.ItemHeadTblDataGridView.AutoGenerateColumns = false;
			this.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.ItemHeadTblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn23,
            this.DataGridViewTextBoxColumn24,
            this.DataGridViewTextBoxColumn25,
            this.DataGridViewTextBoxColumn26,
            this.DataGridViewTextBoxColumn27,
            this.DataGridViewTextBoxColumn28,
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
            this.DataGridViewImageColumn2,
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
            this.DataGridViewTextBoxColumn62,
            this.DataGridViewTextBoxColumn63,
            this.DataGridViewTextBoxColumn64,
            this.DataGridViewTextBoxColumn65,
            this.DataGridViewTextBoxColumn66,
            this.DataGridViewTextBoxColumn67,
            this.DataGridViewTextBoxColumn68,
            this.DataGridViewTextBoxColumn69,
            this.DataGridViewTextBoxColumn70,
            this.ItemRetailPlusTax});
			this.ItemHeadTblDataGridView.DataSource = this.ItemHeadTblBindingSource;
			this.ItemHeadTblDataGridView.Location = new System.Drawing.Point(1062, 165);
			this.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView";
			this.ItemHeadTblDataGridView.ReadOnly = true;
			this.ItemHeadTblDataGridView.Size = new System.Drawing.Size(300, 68);
			this.ItemHeadTblDataGridView.TabIndex = 2;
			// 
			// DataGridViewTextBoxColumn23
			// 
			this.DataGridViewTextBoxColumn23.DataPropertyName = "ItemID";
			this.DataGridViewTextBoxColumn23.HeaderText = "ItemID";
			this.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
			this.DataGridViewTextBoxColumn23.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn24
			// 
			this.DataGridViewTextBoxColumn24.DataPropertyName = "ItemName";
			this.DataGridViewTextBoxColumn24.HeaderText = "ItemName";
			this.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
			this.DataGridViewTextBoxColumn24.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn25
			// 
			this.DataGridViewTextBoxColumn25.DataPropertyName = "ItemNameOthLang";
			this.DataGridViewTextBoxColumn25.HeaderText = "ItemNameOthLang";
			this.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
			this.DataGridViewTextBoxColumn25.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn26
			// 
			this.DataGridViewTextBoxColumn26.DataPropertyName = "ItemCode";
			this.DataGridViewTextBoxColumn26.HeaderText = "ItemCode";
			this.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
			this.DataGridViewTextBoxColumn26.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn27
			// 
			this.DataGridViewTextBoxColumn27.DataPropertyName = "ItemBarcode";
			this.DataGridViewTextBoxColumn27.HeaderText = "ItemBarcode";
			this.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
			this.DataGridViewTextBoxColumn27.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn28
			// 
			this.DataGridViewTextBoxColumn28.DataPropertyName = "ItemMode";
			this.DataGridViewTextBoxColumn28.HeaderText = "ItemMode";
			this.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
			this.DataGridViewTextBoxColumn28.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn29
			// 
			this.DataGridViewTextBoxColumn29.DataPropertyName = "ItemUnit";
			this.DataGridViewTextBoxColumn29.HeaderText = "ItemUnit";
			this.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
			this.DataGridViewTextBoxColumn29.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn30
			// 
			this.DataGridViewTextBoxColumn30.DataPropertyName = "ItemUnitConv";
			this.DataGridViewTextBoxColumn30.HeaderText = "ItemUnitConv";
			this.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30";
			this.DataGridViewTextBoxColumn30.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn31
			// 
			this.DataGridViewTextBoxColumn31.DataPropertyName = "ItemCategory";
			this.DataGridViewTextBoxColumn31.HeaderText = "ItemCategory";
			this.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31";
			this.DataGridViewTextBoxColumn31.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn32
			// 
			this.DataGridViewTextBoxColumn32.DataPropertyName = "ItemManufacturer";
			this.DataGridViewTextBoxColumn32.HeaderText = "ItemManufacturer";
			this.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32";
			this.DataGridViewTextBoxColumn32.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn33
			// 
			this.DataGridViewTextBoxColumn33.DataPropertyName = "ItemRack";
			this.DataGridViewTextBoxColumn33.HeaderText = "ItemRack";
			this.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33";
			this.DataGridViewTextBoxColumn33.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn34
			// 
			this.DataGridViewTextBoxColumn34.DataPropertyName = "ItemCostRate";
			this.DataGridViewTextBoxColumn34.HeaderText = "ItemCostRate";
			this.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34";
			this.DataGridViewTextBoxColumn34.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn35
			// 
			this.DataGridViewTextBoxColumn35.DataPropertyName = "ItemSaleRate";
			this.DataGridViewTextBoxColumn35.HeaderText = "ItemSaleRate";
			this.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35";
			this.DataGridViewTextBoxColumn35.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn36
			// 
			this.DataGridViewTextBoxColumn36.DataPropertyName = "ItemWholesaleRate";
			this.DataGridViewTextBoxColumn36.HeaderText = "ItemWholesaleRate";
			this.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36";
			this.DataGridViewTextBoxColumn36.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn37
			// 
			this.DataGridViewTextBoxColumn37.DataPropertyName = "ItemMRPRate";
			this.DataGridViewTextBoxColumn37.HeaderText = "ItemMRPRate";
			this.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37";
			this.DataGridViewTextBoxColumn37.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn38
			// 
			this.DataGridViewTextBoxColumn38.DataPropertyName = "ItemTAXClass";
			this.DataGridViewTextBoxColumn38.HeaderText = "ItemTAXClass";
			this.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38";
			this.DataGridViewTextBoxColumn38.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn39
			// 
			this.DataGridViewTextBoxColumn39.DataPropertyName = "ItemTotalVatPer";
			this.DataGridViewTextBoxColumn39.HeaderText = "ItemTotalVatPer";
			this.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39";
			this.DataGridViewTextBoxColumn39.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn40
			// 
			this.DataGridViewTextBoxColumn40.DataPropertyName = "ItemPurchaseVatPer";
			this.DataGridViewTextBoxColumn40.HeaderText = "ItemPurchaseVatPer";
			this.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40";
			this.DataGridViewTextBoxColumn40.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn41
			// 
			this.DataGridViewTextBoxColumn41.DataPropertyName = "ItemSalesVatPer";
			this.DataGridViewTextBoxColumn41.HeaderText = "ItemSalesVatPer";
			this.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41";
			this.DataGridViewTextBoxColumn41.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn42
			// 
			this.DataGridViewTextBoxColumn42.DataPropertyName = "ItemSGSTPer";
			this.DataGridViewTextBoxColumn42.HeaderText = "ItemSGSTPer";
			this.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42";
			this.DataGridViewTextBoxColumn42.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn43
			// 
			this.DataGridViewTextBoxColumn43.DataPropertyName = "ItemCGSTPer";
			this.DataGridViewTextBoxColumn43.HeaderText = "ItemCGSTPer";
			this.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43";
			this.DataGridViewTextBoxColumn43.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn44
			// 
			this.DataGridViewTextBoxColumn44.DataPropertyName = "ItemIGSTPer";
			this.DataGridViewTextBoxColumn44.HeaderText = "ItemIGSTPer";
			this.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44";
			this.DataGridViewTextBoxColumn44.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn45
			// 
			this.DataGridViewTextBoxColumn45.DataPropertyName = "ItemCESSPer";
			this.DataGridViewTextBoxColumn45.HeaderText = "ItemCESSPer";
			this.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45";
			this.DataGridViewTextBoxColumn45.ReadOnly = true;
			// 
			// DataGridViewImageColumn2
			// 
			this.DataGridViewImageColumn2.DataPropertyName = "ItemImage";
			this.DataGridViewImageColumn2.HeaderText = "ItemImage";
			this.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2";
			this.DataGridViewImageColumn2.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn46
			// 
			this.DataGridViewTextBoxColumn46.DataPropertyName = "ItemDescription";
			this.DataGridViewTextBoxColumn46.HeaderText = "ItemDescription";
			this.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46";
			this.DataGridViewTextBoxColumn46.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn47
			// 
			this.DataGridViewTextBoxColumn47.DataPropertyName = "ItemReOrderLevel";
			this.DataGridViewTextBoxColumn47.HeaderText = "ItemReOrderLevel";
			this.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47";
			this.DataGridViewTextBoxColumn47.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn48
			// 
			this.DataGridViewTextBoxColumn48.DataPropertyName = "ItemDeActive";
			this.DataGridViewTextBoxColumn48.HeaderText = "ItemDeActive";
			this.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48";
			this.DataGridViewTextBoxColumn48.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn49
			// 
			this.DataGridViewTextBoxColumn49.DataPropertyName = "ItemDiscountPer";
			this.DataGridViewTextBoxColumn49.HeaderText = "ItemDiscountPer";
			this.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49";
			this.DataGridViewTextBoxColumn49.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn50
			// 
			this.DataGridViewTextBoxColumn50.DataPropertyName = "ItemFollowUp";
			this.DataGridViewTextBoxColumn50.HeaderText = "ItemFollowUp";
			this.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50";
			this.DataGridViewTextBoxColumn50.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn51
			// 
			this.DataGridViewTextBoxColumn51.DataPropertyName = "ItemBatchStatus";
			this.DataGridViewTextBoxColumn51.HeaderText = "ItemBatchStatus";
			this.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51";
			this.DataGridViewTextBoxColumn51.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn52
			// 
			this.DataGridViewTextBoxColumn52.DataPropertyName = "ItemAvailableQty";
			this.DataGridViewTextBoxColumn52.HeaderText = "ItemAvailableQty";
			this.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52";
			this.DataGridViewTextBoxColumn52.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn53
			// 
			this.DataGridViewTextBoxColumn53.DataPropertyName = "ItemStockValue";
			this.DataGridViewTextBoxColumn53.HeaderText = "ItemStockValue";
			this.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53";
			this.DataGridViewTextBoxColumn53.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn54
			// 
			this.DataGridViewTextBoxColumn54.DataPropertyName = "ItemWarranty";
			this.DataGridViewTextBoxColumn54.HeaderText = "ItemWarranty";
			this.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54";
			this.DataGridViewTextBoxColumn54.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn55
			// 
			this.DataGridViewTextBoxColumn55.DataPropertyName = "ItemCountryOfOrigin";
			this.DataGridViewTextBoxColumn55.HeaderText = "ItemCountryOfOrigin";
			this.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55";
			this.DataGridViewTextBoxColumn55.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn56
			// 
			this.DataGridViewTextBoxColumn56.DataPropertyName = "ItemMinMaxStatus";
			this.DataGridViewTextBoxColumn56.HeaderText = "ItemMinMaxStatus";
			this.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56";
			this.DataGridViewTextBoxColumn56.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn57
			// 
			this.DataGridViewTextBoxColumn57.DataPropertyName = "ItemMinRate";
			this.DataGridViewTextBoxColumn57.HeaderText = "ItemMinRate";
			this.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57";
			this.DataGridViewTextBoxColumn57.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn58
			// 
			this.DataGridViewTextBoxColumn58.DataPropertyName = "ItemMaxRate";
			this.DataGridViewTextBoxColumn58.HeaderText = "ItemMaxRate";
			this.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58";
			this.DataGridViewTextBoxColumn58.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn59
			// 
			this.DataGridViewTextBoxColumn59.DataPropertyName = "ReOrderCalc";
			this.DataGridViewTextBoxColumn59.HeaderText = "ReOrderCalc";
			this.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59";
			this.DataGridViewTextBoxColumn59.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn60
			// 
			this.DataGridViewTextBoxColumn60.DataPropertyName = "StockIN";
			this.DataGridViewTextBoxColumn60.HeaderText = "StockIN";
			this.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60";
			this.DataGridViewTextBoxColumn60.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn61
			// 
			this.DataGridViewTextBoxColumn61.DataPropertyName = "StockOUT";
			this.DataGridViewTextBoxColumn61.HeaderText = "StockOUT";
			this.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61";
			this.DataGridViewTextBoxColumn61.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn62
			// 
			this.DataGridViewTextBoxColumn62.DataPropertyName = "ItemSection";
			this.DataGridViewTextBoxColumn62.HeaderText = "ItemSection";
			this.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62";
			this.DataGridViewTextBoxColumn62.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn63
			// 
			this.DataGridViewTextBoxColumn63.DataPropertyName = "ItemServiceReminder";
			this.DataGridViewTextBoxColumn63.HeaderText = "ItemServiceReminder";
			this.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63";
			this.DataGridViewTextBoxColumn63.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn64
			// 
			this.DataGridViewTextBoxColumn64.DataPropertyName = "ItemServiceRemindDays";
			this.DataGridViewTextBoxColumn64.HeaderText = "ItemServiceRemindDays";
			this.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64";
			this.DataGridViewTextBoxColumn64.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn65
			// 
			this.DataGridViewTextBoxColumn65.DataPropertyName = "ItemDueTittle";
			this.DataGridViewTextBoxColumn65.HeaderText = "ItemDueTittle";
			this.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65";
			this.DataGridViewTextBoxColumn65.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn66
			// 
			this.DataGridViewTextBoxColumn66.DataPropertyName = "PriceList01";
			this.DataGridViewTextBoxColumn66.HeaderText = "PriceList01";
			this.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66";
			this.DataGridViewTextBoxColumn66.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn67
			// 
			this.DataGridViewTextBoxColumn67.DataPropertyName = "PriceList02";
			this.DataGridViewTextBoxColumn67.HeaderText = "PriceList02";
			this.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67";
			this.DataGridViewTextBoxColumn67.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn68
			// 
			this.DataGridViewTextBoxColumn68.DataPropertyName = "PriceList03";
			this.DataGridViewTextBoxColumn68.HeaderText = "PriceList03";
			this.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68";
			this.DataGridViewTextBoxColumn68.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn69
			// 
			this.DataGridViewTextBoxColumn69.DataPropertyName = "PriceList04";
			this.DataGridViewTextBoxColumn69.HeaderText = "PriceList04";
			this.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69";
			this.DataGridViewTextBoxColumn69.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn70
			// 
			this.DataGridViewTextBoxColumn70.DataPropertyName = "PriceList05";
			this.DataGridViewTextBoxColumn70.HeaderText = "PriceList05";
			this.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70";
			this.DataGridViewTextBoxColumn70.ReadOnly = true;
			// 
			// ItemRetailPlusTax
			// 
			this.ItemRetailPlusTax.DataPropertyName = "ItemRetailPlusTax";
			this.ItemRetailPlusTax.HeaderText = "ItemRetailPlusTax";
			this.ItemRetailPlusTax.Name = "ItemRetailPlusTax";
			this.ItemRetailPlusTax.ReadOnly = true;
			// 
			// BarcodeImageTblDataGridView
			// 
			this.BarcodeImageTblDataGridView.AllowUserToAddRows = false;
			this.BarcodeImageTblDataGridView.AllowUserToDeleteRows = false;
			this.BarcodeImageTblDataGridView.AutoGenerateColumns = false;
			this.BarcodeImageTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.BarcodeImageTblDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn71,
            this.DataGridViewImageColumn3});
			this.BarcodeImageTblDataGridView.DataSource = this.BarcodeImageTblBindingSource;
			this.BarcodeImageTblDataGridView.Location = new System.Drawing.Point(1062, 253);
			this.BarcodeImageTblDataGridView.Name = "BarcodeImageTblDataGridView";
			this.BarcodeImageTblDataGridView.ReadOnly = true;
			this.BarcodeImageTblDataGridView.Size = new System.Drawing.Size(300, 51);
			this.BarcodeImageTblDataGridView.TabIndex = 3;
			// 
			// DataGridViewTextBoxColumn71
			// 
			this.DataGridViewTextBoxColumn71.DataPropertyName = "IMGID";
			this.DataGridViewTextBoxColumn71.HeaderText = "IMGID";
			this.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71";
			this.DataGridViewTextBoxColumn71.ReadOnly = true;
			// 
			// DataGridViewImageColumn3
			// 
			this.DataGridViewImageColumn3.DataPropertyName = "BarcodePIC";
			this.DataGridViewImageColumn3.HeaderText = "BarcodePIC";
			this.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3";
			this.DataGridViewImageColumn3.ReadOnly = true;
			// 
			// ItemCodeTxt
			// 
			this.ItemCodeTxt.Location = new System.Drawing.Point(1062, 28);
			this.ItemCodeTxt.Name = "ItemCodeTxt";
			this.ItemCodeTxt.Size = new System.Drawing.Size(220, 20);
			this.ItemCodeTxt.TabIndex = 4;
			// 
			// Label8
			// 
			this.Label8.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
			this.Label8.ForeColor = System.Drawing.Color.White;
			this.Label8.Location = new System.Drawing.Point(10, 113);
			this.Label8.Name = "Label8";
			this.Label8.Size = new System.Drawing.Size(91, 20);
			this.Label8.TabIndex = 378;
			this.Label8.Text = "Height";
			this.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label7
			// 
			this.Label7.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
			this.Label7.ForeColor = System.Drawing.Color.White;
			this.Label7.Location = new System.Drawing.Point(10, 87);
			this.Label7.Name = "Label7";
			this.Label7.Size = new System.Drawing.Size(91, 20);
			this.Label7.TabIndex = 376;
			this.Label7.Text = "Width";
			this.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// PrintHeightTextBox
			// 
			this.PrintHeightTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.PrintHeightTextBox.Location = new System.Drawing.Point(89, 113);
			this.PrintHeightTextBox.Name = "PrintHeightTextBox";
			this.PrintHeightTextBox.Size = new System.Drawing.Size(221, 20);
			this.PrintHeightTextBox.TabIndex = 377;
			// 
			// PrintWidthTextBox
			// 
			this.PrintWidthTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.PrintWidthTextBox.Location = new System.Drawing.Point(89, 87);
			this.PrintWidthTextBox.Name = "PrintWidthTextBox";
			this.PrintWidthTextBox.Size = new System.Drawing.Size(221, 20);
			this.PrintWidthTextBox.TabIndex = 375;
			// 
			// ComboBox2
			// 
			this.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.ComboBox2.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.ComboBox2.FormattingEnabled = true;
			this.ComboBox2.Location = new System.Drawing.Point(88, 139);
			this.ComboBox2.Name = "ComboBox2";
			this.ComboBox2.Size = new System.Drawing.Size(222, 28);
			this.ComboBox2.TabIndex = 380;
			// 
			// MoreTemplate
			// 
			this.MoreTemplate.AutoSize = true;
			this.MoreTemplate.BackColor = System.Drawing.SystemColors.Control;
			this.MoreTemplate.ForeColor = System.Drawing.Color.Black;
			this.MoreTemplate.LinkColor = System.Drawing.Color.Blue;
			this.MoreTemplate.Location = new System.Drawing.Point(241, 146);
			this.MoreTemplate.Name = "MoreTemplate";
			this.MoreTemplate.Size = new System.Drawing.Size(45, 13);
			this.MoreTemplate.TabIndex = 379;
			this.MoreTemplate.TabStop = true;
			this.MoreTemplate.Text = "Settings";
			// 
			// Button3
			// 
			this.Button3.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
			this.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
			this.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Teal;
			this.Button3.FlatAppearance.BorderSize = 0;
			this.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
			this.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod;
			this.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
			this.Button3.ForeColor = System.Drawing.Color.White;
			this.Button3.Location = new System.Drawing.Point(10, 173);
			this.Button3.Name = "Button3";
			this.Button3.Size = new System.Drawing.Size(300, 33);
			this.Button3.TabIndex = 382;
			this.Button3.Text = "Show Preview";
			this.Button3.UseVisualStyleBackColor = false;
			// 
			// BatchHeadDataGridView
			// 
			this.BatchHeadDataGridView.AllowUserToAddRows = false;
			this.BatchHeadDataGridView.AllowUserToDeleteRows = false;
			this.BatchHeadDataGridView.AutoGenerateColumns = false;
			this.BatchHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize;
			this.BatchHeadDataGridView.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.DataGridViewTextBoxColumn72,
            this.DataGridViewTextBoxColumn73,
            this.DataGridViewTextBoxColumn74,
            this.DataGridViewTextBoxColumn75,
            this.DataGridViewTextBoxColumn76,
            this.DataGridViewTextBoxColumn77,
            this.DataGridViewTextBoxColumn78,
            this.DataGridViewTextBoxColumn79,
            this.DataGridViewTextBoxColumn80,
            this.DataGridViewTextBoxColumn81,
            this.DataGridViewTextBoxColumn82,
            this.DataGridViewTextBoxColumn83,
            this.DataGridViewTextBoxColumn84,
            this.DataGridViewTextBoxColumn85,
            this.DataGridViewTextBoxColumn86,
            this.BatchRetailPlusTax});
			this.BatchHeadDataGridView.DataSource = this.BatchHeadBindingSource;
			this.BatchHeadDataGridView.Location = new System.Drawing.Point(1062, 327);
			this.BatchHeadDataGridView.Name = "BatchHeadDataGridView";
			this.BatchHeadDataGridView.ReadOnly = true;
			this.BatchHeadDataGridView.Size = new System.Drawing.Size(300, 76);
			this.BatchHeadDataGridView.TabIndex = 383;
			// 
			// DataGridViewTextBoxColumn72
			// 
			this.DataGridViewTextBoxColumn72.DataPropertyName = "BatchID";
			this.DataGridViewTextBoxColumn72.HeaderText = "BatchID";
			this.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72";
			this.DataGridViewTextBoxColumn72.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn73
			// 
			this.DataGridViewTextBoxColumn73.DataPropertyName = "BatchCode";
			this.DataGridViewTextBoxColumn73.HeaderText = "BatchCode";
			this.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73";
			this.DataGridViewTextBoxColumn73.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn74
			// 
			this.DataGridViewTextBoxColumn74.DataPropertyName = "BatchPackingDate";
			this.DataGridViewTextBoxColumn74.HeaderText = "BatchPackingDate";
			this.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74";
			this.DataGridViewTextBoxColumn74.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn75
			// 
			this.DataGridViewTextBoxColumn75.DataPropertyName = "BatchExpiry";
			this.DataGridViewTextBoxColumn75.HeaderText = "BatchExpiry";
			this.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75";
			this.DataGridViewTextBoxColumn75.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn76
			// 
			this.DataGridViewTextBoxColumn76.DataPropertyName = "BatchItemName";
			this.DataGridViewTextBoxColumn76.HeaderText = "BatchItemName";
			this.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76";
			this.DataGridViewTextBoxColumn76.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn77
			// 
			this.DataGridViewTextBoxColumn77.DataPropertyName = "BatchItemNameOlang";
			this.DataGridViewTextBoxColumn77.HeaderText = "BatchItemNameOlang";
			this.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77";
			this.DataGridViewTextBoxColumn77.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn78
			// 
			this.DataGridViewTextBoxColumn78.DataPropertyName = "BatchItemCode";
			this.DataGridViewTextBoxColumn78.HeaderText = "BatchItemCode";
			this.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78";
			this.DataGridViewTextBoxColumn78.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn79
			// 
			this.DataGridViewTextBoxColumn79.DataPropertyName = "BatchItemBarcode";
			this.DataGridViewTextBoxColumn79.HeaderText = "BatchItemBarcode";
			this.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79";
			this.DataGridViewTextBoxColumn79.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn80
			// 
			this.DataGridViewTextBoxColumn80.DataPropertyName = "BatchCost";
			this.DataGridViewTextBoxColumn80.HeaderText = "BatchCost";
			this.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80";
			this.DataGridViewTextBoxColumn80.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn81
			// 
			this.DataGridViewTextBoxColumn81.DataPropertyName = "BatchRetail";
			this.DataGridViewTextBoxColumn81.HeaderText = "BatchRetail";
			this.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81";
			this.DataGridViewTextBoxColumn81.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn82
			// 
			this.DataGridViewTextBoxColumn82.DataPropertyName = "BatchWholsale";
			this.DataGridViewTextBoxColumn82.HeaderText = "BatchWholsale";
			this.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82";
			this.DataGridViewTextBoxColumn82.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn83
			// 
			this.DataGridViewTextBoxColumn83.DataPropertyName = "BatchMRP";
			this.DataGridViewTextBoxColumn83.HeaderText = "BatchMRP";
			this.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83";
			this.DataGridViewTextBoxColumn83.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn84
			// 
			this.DataGridViewTextBoxColumn84.DataPropertyName = "BatchAvailableQty";
			this.DataGridViewTextBoxColumn84.HeaderText = "BatchAvailableQty";
			this.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84";
			this.DataGridViewTextBoxColumn84.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn85
			// 
			this.DataGridViewTextBoxColumn85.DataPropertyName = "BatchStkIN";
			this.DataGridViewTextBoxColumn85.HeaderText = "BatchStkIN";
			this.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85";
			this.DataGridViewTextBoxColumn85.ReadOnly = true;
			// 
			// DataGridViewTextBoxColumn86
			// 
			this.DataGridViewTextBoxColumn86.DataPropertyName = "BatchStkOUT";
			this.DataGridViewTextBoxColumn86.HeaderText = "BatchStkOUT";
			this.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86";
			this.DataGridViewTextBoxColumn86.ReadOnly = true;
			// 
			// BatchRetailPlusTax
			// 
			this.BatchRetailPlusTax.DataPropertyName = "BatchRetailPlusTax";
			this.BatchRetailPlusTax.HeaderText = "BatchRetailPlusTax";
			this.BatchRetailPlusTax.Name = "BatchRetailPlusTax";
			this.BatchRetailPlusTax.ReadOnly = true;
			// 
			// ReportViewer3
			// 
			this.ReportViewer3.BorderStyle = System.Windows.Forms.BorderStyle.None;
			reportDataSource1.Name = "Barcode";
			reportDataSource1.Value = this.BarcodeImageTblBindingSource;
			reportDataSource2.Name = "Company";
			reportDataSource2.Value = this.CompanyTBLBindingSource;
			reportDataSource3.Name = "Items";
			reportDataSource3.Value = this.ItemHeadTblBindingSource;
			reportDataSource4.Name = "BachCode";
			reportDataSource4.Value = this.BatchHeadBindingSource;
			this.ReportViewer3.LocalReport.DataSources.Add(reportDataSource1);
			this.ReportViewer3.LocalReport.DataSources.Add(reportDataSource2);
			this.ReportViewer3.LocalReport.DataSources.Add(reportDataSource3);
			this.ReportViewer3.LocalReport.DataSources.Add(reportDataSource4);
			this.ReportViewer3.LocalReport.ReportEmbeddedResource = "DordaFen.Barcode.rdlc";
			this.ReportViewer3.Location = new System.Drawing.Point(10, 12);
			this.ReportViewer3.Name = "ReportViewer3";
			this.ReportViewer3.ServerReport.BearerToken = null;
			this.ReportViewer3.ShowToolBar = false;
			this.ReportViewer3.Size = new System.Drawing.Size(543, 507);
			this.ReportViewer3.TabIndex = 384;
			// 
			// ViewReport
			// 
			this.ViewReport.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
			this.ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
			this.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.Teal;
			this.ViewReport.FlatAppearance.BorderSize = 0;
			this.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod;
			this.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod;
			this.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.ViewReport.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.ViewReport.ForeColor = System.Drawing.Color.White;
			this.ViewReport.Location = new System.Drawing.Point(14, 482);
			this.ViewReport.Name = "ViewReport";
			this.ViewReport.Size = new System.Drawing.Size(297, 35);
			this.ViewReport.TabIndex = 385;
			this.ViewReport.Text = "Print";
			this.ViewReport.UseVisualStyleBackColor = false;
			// 
			// ContextMenuStrip1
			// 
			this.ContextMenuStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.ReDesignTemplateToolStripMenuItem,
            this.CopyTemplateToolStripMenuItem,
            this.DeleteTemplateToolStripMenuItem,
            this.RefreshTemplateToolStripMenuItem,
            this.DownloadTemplatesToolStripMenuItem,
            this.ImportTemplateToolStripMenuItem});
			this.ContextMenuStrip1.Name = "ContextMenuStrip1";
			this.ContextMenuStrip1.Size = new System.Drawing.Size(185, 136);
			// 
			// ReDesignTemplateToolStripMenuItem
			// 
			this.ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem";
			this.ReDesignTemplateToolStripMenuItem.Size = new System.Drawing.Size(184, 22);
			this.ReDesignTemplateToolStripMenuItem.Text = "Re-Design Template";
			// 
			// CopyTemplateToolStripMenuItem
			// 
			this.CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem";
			this.CopyTemplateToolStripMenuItem.Size = new System.Drawing.Size(184, 22);
			this.CopyTemplateToolStripMenuItem.Text = "Copy Template";
			// 
			// DeleteTemplateToolStripMenuItem
			// 
			this.DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem";
			this.DeleteTemplateToolStripMenuItem.Size = new System.Drawing.Size(184, 22);
			this.DeleteTemplateToolStripMenuItem.Text = "Delete Template";
			// 
			// RefreshTemplateToolStripMenuItem
			// 
			this.RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem";
			this.RefreshTemplateToolStripMenuItem.Size = new System.Drawing.Size(184, 22);
			this.RefreshTemplateToolStripMenuItem.Text = "Refresh Template";
			// 
			// DownloadTemplatesToolStripMenuItem
			// 
			this.DownloadTemplatesToolStripMenuItem.Name = "DownloadTemplatesToolStripMenuItem";
			this.DownloadTemplatesToolStripMenuItem.Size = new System.Drawing.Size(184, 22);
			this.DownloadTemplatesToolStripMenuItem.Text = "Download Templates";
			// 
			// ImportTemplateToolStripMenuItem
			// 
			this.ImportTemplateToolStripMenuItem.Name = "ImportTemplateToolStripMenuItem";
			this.ImportTemplateToolStripMenuItem.Size = new System.Drawing.Size(184, 22);
			this.ImportTemplateToolStripMenuItem.Text = "Import Template";
			// 
			// Label6
			// 
			this.Label6.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
			this.Label6.ForeColor = System.Drawing.Color.White;
			this.Label6.Location = new System.Drawing.Point(10, 60);
			this.Label6.Name = "Label6";
			this.Label6.Size = new System.Drawing.Size(79, 21);
			this.Label6.TabIndex = 387;
			this.Label6.Text = "Page Size";
			this.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// PageSizeTemplateComboBox
			// 
			this.PageSizeTemplateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.PageSizeTemplateComboBox.FormattingEnabled = true;
			this.PageSizeTemplateComboBox.Items.AddRange(new object[] {
            "Barcode 1.5 x 1",
            "A4",
            "A5",
            "Letter",
            "Custom"});
			this.PageSizeTemplateComboBox.Location = new System.Drawing.Point(89, 60);
			this.PageSizeTemplateComboBox.Name = "PageSizeTemplateComboBox";
			this.PageSizeTemplateComboBox.Size = new System.Drawing.Size(221, 21);
			this.PageSizeTemplateComboBox.TabIndex = 386;
			// 
			// Button4
			// 
			this.Button4.BackColor = System.Drawing.Color.DarkSlateGray;
			this.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
			this.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White;
			this.Button4.FlatAppearance.BorderSize = 0;
			this.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
			this.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
			this.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button4.Font = new System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Button4.ForeColor = System.Drawing.Color.White;
			this.Button4.Location = new System.Drawing.Point(232, 0);
			this.Button4.Name = "Button4";
			this.Button4.Size = new System.Drawing.Size(91, 33);
			this.Button4.TabIndex = 413;
			this.Button4.Text = "X";
			this.Button4.UseVisualStyleBackColor = false;
			// 
			// MoveLbl
			// 
			this.MoveLbl.BackColor = System.Drawing.Color.DarkSlateGray;
			this.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top;
			this.MoveLbl.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.MoveLbl.ForeColor = System.Drawing.Color.White;
			this.MoveLbl.Location = new System.Drawing.Point(0, 0);
			this.MoveLbl.Name = "MoveLbl";
			this.MoveLbl.Size = new System.Drawing.Size(323, 33);
			this.MoveLbl.TabIndex = 414;
			this.MoveLbl.Text = "  Print Batch Code";
			this.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// RectangleShape2
			// 
			this.RectangleShape2.BackColor = System.Drawing.Color.Transparent;
			this.RectangleShape2.BorderColor = System.Drawing.Color.Teal;
			this.RectangleShape2.BorderWidth = 6;
			this.RectangleShape2.Location = new System.Drawing.Point(1300, 35);
			this.RectangleShape2.Name = "RectangleShape2";
			this.RectangleShape2.Size = new System.Drawing.Size(57, 18);
			// 
			// ShapeContainer1
			// 
			this.ShapeContainer1.Location = new System.Drawing.Point(0, 0);
			this.ShapeContainer1.Margin = new System.Windows.Forms.Padding(0);
			this.ShapeContainer1.Name = "ShapeContainer1";
			this.ShapeContainer1.Shapes.AddRange(new Microsoft.VisualBasic.PowerPacks.Shape[] {
            this.RectangleShape2});
			this.ShapeContainer1.Size = new System.Drawing.Size(891, 531);
			this.ShapeContainer1.TabIndex = 415;
			this.ShapeContainer1.TabStop = false;
			// 
			// Panel1
			// 
			this.Panel1.BackColor = System.Drawing.Color.Teal;
			this.Panel1.Controls.Add(this.Panel3);
			this.Panel1.Controls.Add(this.RadioButton2);
			this.Panel1.Controls.Add(this.RadioButton1);
			this.Panel1.Controls.Add(this.Label3);
			this.Panel1.Controls.Add(this.Label2);
			this.Panel1.Controls.Add(this.PrintTools);
			this.Panel1.Controls.Add(this.Button3);
			this.Panel1.Controls.Add(this.Label6);
			this.Panel1.Controls.Add(this.Button4);
			this.Panel1.Controls.Add(this.PageSizeTemplateComboBox);
			this.Panel1.Controls.Add(this.MoreTemplate);
			this.Panel1.Controls.Add(this.ViewReport);
			this.Panel1.Controls.Add(this.PrintWidthTextBox);
			this.Panel1.Controls.Add(this.PrintHeightTextBox);
			this.Panel1.Controls.Add(this.Label7);
			this.Panel1.Controls.Add(this.Label8);
			this.Panel1.Controls.Add(this.Label1);
			this.Panel1.Controls.Add(this.ComboBox2);
			this.Panel1.Controls.Add(this.MoveLbl);
			this.Panel1.Dock = System.Windows.Forms.DockStyle.Right;
			this.Panel1.Location = new System.Drawing.Point(568, 0);
			this.Panel1.Name = "Panel1";
			this.Panel1.Size = new System.Drawing.Size(323, 531);
			this.Panel1.TabIndex = 416;
			// 
			// Panel3
			// 
			this.Panel3.Controls.Add(this.PrinerCombo);
			this.Panel3.Controls.Add(Label5);
			this.Panel3.Controls.Add(this.QtyTxt);
			this.Panel3.Controls.Add(Label10);
			this.Panel3.Location = new System.Drawing.Point(14, 421);
			this.Panel3.Name = "Panel3";
			this.Panel3.Size = new System.Drawing.Size(297, 47);
			this.Panel3.TabIndex = 429;
			// 
			// PrinerCombo
			// 
			this.PrinerCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.PrinerCombo.FormattingEnabled = true;
			this.PrinerCombo.Location = new System.Drawing.Point(3, 19);
			this.PrinerCombo.Name = "PrinerCombo";
			this.PrinerCombo.Size = new System.Drawing.Size(215, 21);
			this.PrinerCombo.TabIndex = 419;
			// 
			// QtyTxt
			// 
			this.QtyTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.QtyTxt.Location = new System.Drawing.Point(222, 20);
			this.QtyTxt.Name = "QtyTxt";
			this.QtyTxt.Size = new System.Drawing.Size(69, 20);
			this.QtyTxt.TabIndex = 420;
			this.QtyTxt.Text = "1";
			// 
			// RadioButton2
			// 
			this.RadioButton2.AutoSize = true;
			this.RadioButton2.ForeColor = System.Drawing.Color.White;
			this.RadioButton2.Location = new System.Drawing.Point(101, 398);
			this.RadioButton2.Name = "RadioButton2";
			this.RadioButton2.Size = new System.Drawing.Size(146, 17);
			this.RadioButton2.TabIndex = 428;
			this.RadioButton2.Text = "Through System Dialogye";
			this.RadioButton2.UseVisualStyleBackColor = true;
			// 
			// RadioButton1
			// 
			this.RadioButton1.AutoSize = true;
			this.RadioButton1.Checked = true;
			this.RadioButton1.ForeColor = System.Drawing.Color.White;
			this.RadioButton1.Location = new System.Drawing.Point(14, 398);
			this.RadioButton1.Name = "RadioButton1";
			this.RadioButton1.Size = new System.Drawing.Size(77, 17);
			this.RadioButton1.TabIndex = 427;
			this.RadioButton1.TabStop = true;
			this.RadioButton1.Text = "Direct Print";
			this.RadioButton1.UseVisualStyleBackColor = true;
			// 
			// Label3
			// 
			this.Label3.AutoSize = true;
			this.Label3.BackColor = System.Drawing.Color.White;
			this.Label3.ForeColor = System.Drawing.Color.Gray;
			this.Label3.Location = new System.Drawing.Point(267, 116);
			this.Label3.Name = "Label3";
			this.Label3.Size = new System.Drawing.Size(39, 13);
			this.Label3.TabIndex = 416;
			this.Label3.Text = "Inches";
			// 
			// Label2
			// 
			this.Label2.AutoSize = true;
			this.Label2.BackColor = System.Drawing.Color.White;
			this.Label2.ForeColor = System.Drawing.Color.Gray;
			this.Label2.Location = new System.Drawing.Point(266, 90);
			this.Label2.Name = "Label2";
			this.Label2.Size = new System.Drawing.Size(39, 13);
			this.Label2.TabIndex = 415;
			this.Label2.Text = "Inches";
			// 
			// PrintTools
			// 
			this.PrintTools.AutoSize = true;
			this.PrintTools.ForeColor = System.Drawing.Color.White;
			this.PrintTools.Location = new System.Drawing.Point(11, 40);
			this.PrintTools.Name = "PrintTools";
			this.PrintTools.Size = new System.Drawing.Size(93, 17);
			this.PrintTools.TabIndex = 388;
			this.PrintTools.Text = "Show ToolBar";
			this.PrintTools.UseVisualStyleBackColor = true;
			// 
			// Label1
			// 
			this.Label1.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
			this.Label1.ForeColor = System.Drawing.Color.White;
			this.Label1.Location = new System.Drawing.Point(10, 139);
			this.Label1.Name = "Label1";
			this.Label1.Size = new System.Drawing.Size(78, 28);
			this.Label1.TabIndex = 389;
			this.Label1.Text = "Template";
			this.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Timer1
			// 
			this.Timer1.Interval = 1000;
			// 
			// BatchTxt
			// 
			this.BatchTxt.Location = new System.Drawing.Point(1062, 54);
			this.BatchTxt.Name = "BatchTxt";
			this.BatchTxt.Size = new System.Drawing.Size(220, 20);
			this.BatchTxt.TabIndex = 417;
			// 
			// ItemRetailPlusTaxTextBox
			// 
			this.ItemRetailPlusTaxTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ItemHeadTblBindingSource, "ItemRetailPlusTax", true));
			this.ItemRetailPlusTaxTextBox.Enabled = false;
			this.ItemRetailPlusTaxTextBox.Location = new System.Drawing.Point(1164, 522);
			this.ItemRetailPlusTaxTextBox.Name = "ItemRetailPlusTaxTextBox";
			this.ItemRetailPlusTaxTextBox.Size = new System.Drawing.Size(100, 20);
			this.ItemRetailPlusTaxTextBox.TabIndex = 423;
			// 
			// ItemCGSTPerTextBox
			// 
			this.ItemCGSTPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ItemHeadTblBindingSource, "ItemCGSTPer", true));
			this.ItemCGSTPerTextBox.Enabled = false;
			this.ItemCGSTPerTextBox.Location = new System.Drawing.Point(1164, 496);
			this.ItemCGSTPerTextBox.Name = "ItemCGSTPerTextBox";
			this.ItemCGSTPerTextBox.Size = new System.Drawing.Size(100, 20);
			this.ItemCGSTPerTextBox.TabIndex = 424;
			// 
			// ItemSGSTPerTextBox
			// 
			this.ItemSGSTPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ItemHeadTblBindingSource, "ItemSGSTPer", true));
			this.ItemSGSTPerTextBox.Enabled = false;
			this.ItemSGSTPerTextBox.Location = new System.Drawing.Point(1164, 470);
			this.ItemSGSTPerTextBox.Name = "ItemSGSTPerTextBox";
			this.ItemSGSTPerTextBox.Size = new System.Drawing.Size(100, 20);
			this.ItemSGSTPerTextBox.TabIndex = 425;
			// 
			// ItemSalesVatPerTextBox
			// 
			this.ItemSalesVatPerTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ItemHeadTblBindingSource, "ItemSalesVatPer", true));
			this.ItemSalesVatPerTextBox.Enabled = false;
			this.ItemSalesVatPerTextBox.Location = new System.Drawing.Point(1164, 444);
			this.ItemSalesVatPerTextBox.Name = "ItemSalesVatPerTextBox";
			this.ItemSalesVatPerTextBox.Size = new System.Drawing.Size(100, 20);
			this.ItemSalesVatPerTextBox.TabIndex = 426;
			// 
			// ItemSaleRateTextBox
			// 
			this.ItemSaleRateTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.ItemHeadTblBindingSource, "ItemSaleRate", true));
			this.ItemSaleRateTextBox.Enabled = false;
			this.ItemSaleRateTextBox.Location = new System.Drawing.Point(1164, 418);
			this.ItemSaleRateTextBox.Name = "ItemSaleRateTextBox";
			this.ItemSaleRateTextBox.Size = new System.Drawing.Size(100, 20);
			this.ItemSaleRateTextBox.TabIndex = 427;
			// 
			// BatchRetailTextBox
			// 
			this.BatchRetailTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.BatchHeadBindingSource, "BatchRetail", true));
			this.BatchRetailTextBox.Enabled = false;
			this.BatchRetailTextBox.Location = new System.Drawing.Point(1182, 560);
			this.BatchRetailTextBox.Name = "BatchRetailTextBox";
			this.BatchRetailTextBox.Size = new System.Drawing.Size(100, 20);
			this.BatchRetailTextBox.TabIndex = 1;
			// 
			// BatchRetailPlusTaxTextBox
			// 
			this.BatchRetailPlusTaxTextBox.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.BatchHeadBindingSource, "BatchRetailPlusTax", true));
			this.BatchRetailPlusTaxTextBox.Enabled = false;
			this.BatchRetailPlusTaxTextBox.Location = new System.Drawing.Point(1182, 586);
			this.BatchRetailPlusTaxTextBox.Name = "BatchRetailPlusTaxTextBox";
			this.BatchRetailPlusTaxTextBox.Size = new System.Drawing.Size(100, 20);
			this.BatchRetailPlusTaxTextBox.TabIndex = 1;
			// 
			// BatchLabelPrintTimer
			// 
			this.BatchLabelPrintTimer.Interval = 6000;
			// 
			// BatchCodeFrm4
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.BackColor = System.Drawing.Color.White;
			this.ClientSize = new System.Drawing.Size(891, 531);
			this.Controls.Add(BatchRetailPlusTaxLabel);
			this.Controls.Add(this.BatchRetailPlusTaxTextBox);
			this.Controls.Add(BatchRetailLabel);
			this.Controls.Add(this.BatchRetailTextBox);
			this.Controls.Add(ItemRetailPlusTaxLabel);
			this.Controls.Add(this.ItemRetailPlusTaxTextBox);
			this.Controls.Add(ItemCGSTPerLabel);
			this.Controls.Add(this.ItemCGSTPerTextBox);
			this.Controls.Add(ItemSGSTPerLabel);
			this.Controls.Add(this.ItemSGSTPerTextBox);
			this.Controls.Add(ItemSalesVatPerLabel);
			this.Controls.Add(this.ItemSalesVatPerTextBox);
			this.Controls.Add(ItemSaleRateLabel);
			this.Controls.Add(this.ItemSaleRateTextBox);
			this.Controls.Add(this.BatchTxt);
			this.Controls.Add(this.ReportViewer3);
			this.Controls.Add(this.Panel1);
			this.Controls.Add(this.BatchHeadDataGridView);
			this.Controls.Add(this.ItemCodeTxt);
			this.Controls.Add(this.BarcodeImageTblDataGridView);
			this.Controls.Add(this.ItemHeadTblDataGridView);
			this.Controls.Add(this.CompanyTBLDataGridView);
			this.Controls.Add(this.CompanyTBLBindingNavigator);
			this.Controls.Add(this.ShapeContainer1);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
			this.Name = "BatchCodeFrm4";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			this.Text = "BarcodeFrm4";
			((System.ComponentModel.ISupportInitialize)this.BarcodeImageTblBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.DordaFenDBDataSet).EndInit();
			((System.ComponentModel.ISupportInitialize)this.CompanyTBLBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.ItemHeadTblBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.BatchHeadBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.CompanyTBLBindingNavigator).EndInit();
			this.CompanyTBLBindingNavigator.ResumeLayout(false);
			this.CompanyTBLBindingNavigator.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.CompanyTBLDataGridView).EndInit();
			((System.ComponentModel.ISupportInitialize)this.ItemHeadTblDataGridView).EndInit();
			((System.ComponentModel.ISupportInitialize)this.BarcodeImageTblDataGridView).EndInit();
			((System.ComponentModel.ISupportInitialize)this.BatchHeadDataGridView).EndInit();
			this.ContextMenuStrip1.ResumeLayout(false);
			this.Panel1.ResumeLayout(false);
			this.Panel1.PerformLayout();
			this.Panel3.ResumeLayout(false);
			this.Panel3.PerformLayout();
			this.ResumeLayout(false);
			this.PerformLayout();

		}
	}
}
