' Layout of ItemWiseTransactionReport, written in Visual Basic from the designer code of the C# copy (ItemWiseTransactionReport.Layout.Designer.cs).
Partial Class ItemWiseTransactionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ItemWiseTransactionReport))
        Dim DataGridViewCellStyle1 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.CompanyTBLBindingSource = New BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFenDBDataSet()
        Me.ReportTittleBindingSource = New BindingSource(Me.components)
        Me.TransactionsTBLBindingSource = New BindingSource(Me.components)
        Me.ConditionCmb = New ComboBox()
        Me.Button10 = New Button()
        Me.Button9 = New Button()
        Me.DateTimePicker2 = New DateTimePicker()
        Me.DateTimePicker1 = New DateTimePicker()
        Me.ComboBox4 = New ComboBox()
        Me.BranchHeadTblBindingSource1 = New BindingSource(Me.components)
        Me.Button12 = New Button()
        Me.Button2 = New Button()
        Me.Button1 = New Button()
        Me.VoucherCmb = New ComboBox()
        Me.VoucherSettingTBLBindingSource = New BindingSource(Me.components)
        Me.ComboBox1 = New ComboBox()
        Me.BranchHeadTblBindingSource = New BindingSource(Me.components)
        Me.VoucherSettingTBLTableAdapter = New DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.BranchHeadTblTableAdapter = New DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.TransactionsTBLTableAdapter = New DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.TableAdapterManager = New DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.TransactionsTBLDataGridView = New DataGridView()
        Me.DataGridViewTextBoxColumn51 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New DataGridViewTextBoxColumn()
        Me.MSection = New DataGridViewTextBoxColumn()
        Me.MCountryOfOrigin = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New DataGridViewTextBoxColumn()
        Me.MSgstPer = New DataGridViewTextBoxColumn()
        Me.MSgstAmtTotal = New DataGridViewTextBoxColumn()
        Me.MCgstPer = New DataGridViewTextBoxColumn()
        Me.MCgstAmtTotal = New DataGridViewTextBoxColumn()
        Me.MIGstPer = New DataGridViewTextBoxColumn()
        Me.MIgstAmtTotal = New DataGridViewTextBoxColumn()
        Me.MCessPer = New DataGridViewTextBoxColumn()
        Me.MCessAmtTotal = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New DataGridViewTextBoxColumn()
        Me.MProfitPer = New DataGridViewTextBoxColumn()
        Me.MNonTaxableValue = New DataGridViewTextBoxColumn()
        Me.MFreeQty = New DataGridViewTextBoxColumn()
        Me.MFreeAmt = New DataGridViewTextBoxColumn()
        Me.MStockInHand = New DataGridViewTextBoxColumn()
        Me.FillByDateRangeToolStrip = New ToolStrip()
        Me.MDateToolStripLabel = New ToolStripLabel()
        Me.MDateToolStripTextBox = New ToolStripTextBox()
        Me.MDate2ToolStripLabel = New ToolStripLabel()
        Me.MDate2ToolStripTextBox = New ToolStripTextBox()
        Me.FillByDateRangeToolStripButton = New ToolStripButton()
        Me.pvrptgenat = New Label()
        Me.pvdatebetween = New Label()
        Me.pvtittle = New Label()
        Me.pttempsettlink = New LinkLabel()
        Me.pvtemplatepreviewbtn = New Button()
        Me.Button53 = New Button()
        Me.pvtemplatescmb = New ComboBox()
        Me.Panel1 = New Panel()
        Me.Panel10 = New Panel()
        Me.Button5 = New Button()
        Me.CloseBtn = New Button()
        Me.Panel9 = New Panel()
        Me.ToExcel = New Button()
        Me.SummarizeBtn = New Button()
        Me.ColumnBtn = New Button()
        Me.PrintBtn = New Button()
        Me.Button18 = New Button()
        Me.OldDt = New DateTimePicker()
        Me.StockBtn = New Button()
        Me.ColumnsBtn = New Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Button4 = New Button()
        Me.Panel7 = New Panel()
        Me.CLTraItmRptDataGridView = New DataGridView()
        Me.DataGridViewTextBoxColumn24 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New DataGridViewTextBoxColumn()
        Me.iProfitPer = New DataGridViewTextBoxColumn()
        Me.iNonTaxableAmt = New DataGridViewTextBoxColumn()
        Me.iFreeQty = New DataGridViewTextBoxColumn()
        Me.iFreeAmt = New DataGridViewTextBoxColumn()
        Me.iStockInHand = New DataGridViewTextBoxColumn()
        Me.CLTraItmRptBindingSource = New BindingSource(Me.components)
        Me.ViewTxt = New TextBox()
        Me.reportgeneratedtime = New DateTimePicker()
        Me.generatedatpicker = New DateTimePicker()
        Me.ReportTittleDataGridView = New DataGridView()
        Me.DataGridViewTextBoxColumn17 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New DataGridViewTextBoxColumn()
        Me.CompanyTBLDataGridView = New DataGridView()
        Me.DataGridViewTextBoxColumn1 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn7 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New DataGridViewTextBoxColumn()
        Me.Panel2 = New Panel()
        Me.TableLayoutPanel1 = New TableLayoutPanel()
        Me.Panel4 = New Panel()
        Me.itemselection1 = New Button()
        Me.allbranchcheck = New CheckBox()
        Me.ContTitHead = New Button()
        Me.Button3 = New Button()
        Me.MOPCmb = New ComboBox()
        Me.Modeofitemcmb = New ComboBox()
        Me.TaxClassCmb = New ComboBox()
        Me.TaxHeadTblBindingSource = New BindingSource(Me.components)
        Me.ManufactCmb = New ComboBox()
        Me.ManufacturerTblBindingSource = New BindingSource(Me.components)
        Me.CategoryCmb = New ComboBox()
        Me.CategoryHeadBindingSource = New BindingSource(Me.components)
        Me.SectionCmb = New ComboBox()
        Me.SectionsTBLBindingSource = New BindingSource(Me.components)
        Me.ItemCombo = New ComboBox()
        Me.ItemHeadTblBindingSource = New BindingSource(Me.components)
        Me.PartyCombo = New ComboBox()
        Me.LedgerHeadTblBindingSource = New BindingSource(Me.components)
        Me.UserCmb = New ComboBox()
        Me.UserAcc2BindingSource = New BindingSource(Me.components)
        Me.EmployeeCmb = New ComboBox()
        Me.PriceListCmb = New ComboBox()
        Me.StatusCmb = New ComboBox()
        Me.Panel11 = New Panel()
        Me.Secton2cmb = New ComboBox()
        Me.Button16 = New Button()
        Me.priselistcmb2 = New ComboBox()
        Me.Pricelistlbl = New Button()
        Me.itemSelection2 = New Button()
        Me.EmployeeConsoleCmb = New ComboBox()
        Me.LedgerHeadTblBindingSource1 = New BindingSource(Me.components)
        Me.Button15 = New Button()
        Me.Button111 = New Button()
        Me.TaxClass = New Button()
        Me.TaxClassCombo = New ComboBox()
        Me.Button8 = New Button()
        Me.Button7 = New Button()
        Me.ComboBox2 = New ComboBox()
        Me.CategoryCombo = New ComboBox()
        Me.Button6 = New Button()
        Me.Button11 = New Button()
        Me.Button13 = New Button()
        Me.Button14 = New Button()
        Me.PartyCmb = New ComboBox()
        Me.StatusCombo = New ComboBox()
        Me.ComboBox3 = New ComboBox()
        Me.ComboBox5 = New ComboBox()
        Me.Timer1 = New Timer(Me.components)
        Me.CompanyTBLTableAdapter = New DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.ReportTittleTableAdapter = New DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
        Me.Panel5 = New Panel()
        Me.Panel8 = New Panel()
        Me.logopnl = New PictureBox()
        Me.Panel6 = New Panel()
        Me.Panel12 = New Panel()
        Me.Label10 = New Label()
        Me.qtytxt = New Label()
        Me.Label12 = New Label()
        Me.totalgst = New Label()
        Me.Label14 = New Label()
        Me.Label15 = New Label()
        Me.Label16 = New Label()
        Me.Label17 = New Label()
        Me.cesstxt = New Label()
        Me.sgst = New Label()
        Me.igsttxt = New Label()
        Me.cgst = New Label()
        Me.Label4 = New Label()
        Me.netamt = New Label()
        Me.Label2 = New Label()
        Me.taxtxt = New Label()
        Me.Label9 = New Label()
        Me.Label8 = New Label()
        Me.Label7 = New Label()
        Me.Label6 = New Label()
        Me.nontaxabletxt = New Label()
        Me.grandtotaltxt = New Label()
        Me.taxabletxt = New Label()
        Me.discoundtxt = New Label()
        Me.Panel3 = New Panel()
        Me.Label1 = New Label()
        Me.ContextMenuStrip1 = New ContextMenuStrip(Me.components)
        Me.ReDesignTemplateToolStripMenuItem = New ToolStripMenuItem()
        Me.ImportNewTemplatesFromStoreToolStripMenuItem = New ToolStripMenuItem()
        Me.ImportTemplatesFromFileToolStripMenuItem = New ToolStripMenuItem()
        Me.CopyTemplateToolStripMenuItem = New ToolStripMenuItem()
        Me.DeleteTemplateToolStripMenuItem = New ToolStripMenuItem()
        Me.RefreshTemplateToolStripMenuItem = New ToolStripMenuItem()
        Me.FillByMVoucherNameDateRangeToolStrip = New ToolStrip()
        Me.MVoucherNameToolStripLabel = New ToolStripLabel()
        Me.MVoucherNameToolStripTextBox = New ToolStripTextBox()
        Me.MDateToolStripLabel1 = New ToolStripLabel()
        Me.MDateToolStripTextBox1 = New ToolStripTextBox()
        Me.MDate2ToolStripLabel1 = New ToolStripLabel()
        Me.MDate2ToolStripTextBox1 = New ToolStripTextBox()
        Me.FillByMVoucherNameDateRangeToolStripButton = New ToolStripButton()
        Me.LedgerHeadTblTableAdapter = New DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.UserAcc2TableAdapter = New DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter()
        Me.ItemHeadTblTableAdapter = New DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.CategoryHeadTableAdapter = New DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter()
        Me.ManufacturerTblTableAdapter = New DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter()
        Me.TaxHeadTblTableAdapter = New DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter()
        Me.Timer2 = New Timer(Me.components)
        Me.SectionsTBLTableAdapter = New DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter()
        Me.CLTraItmRptTableAdapter = New DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter()
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.SummarizeMenu = New ContextMenuStrip(Me.components)
        Me.ByItemSummarizedToolStripMenuItem = New ToolStripMenuItem()
        Me.ByCategoryToolStripMenuItem = New ToolStripMenuItem()
        Me.ByManufacturerSummarizedToolStripMenuItem = New ToolStripMenuItem()
        Me.ByEmployeeSummarizedToolStripMenuItem = New ToolStripMenuItem()
        Me.ByUserSummarizedToolStripMenuItem = New ToolStripMenuItem()
        Me.ByTaxClassSummarizedToolStripMenuItem = New ToolStripMenuItem()
        Me.BySectionSummarizedToolStripMenuItem = New ToolStripMenuItem()
        Me.ByPartySummarizedToolStripMenuItem = New ToolStripMenuItem()
        Me.ByRackSummarizedToolStripMenuItem = New ToolStripMenuItem()
        Me.ByDateSummarizedToolStripMenuItem = New ToolStripMenuItem()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByDateRangeToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.CLTraItmRptDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLTraItmRptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.TaxHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ManufacturerTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.logopnl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.FillByMVoucherNameDateRangeToolStrip.SuspendLayout()
        Me.SummarizeMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        ' CompanyTBLBindingSource
        '
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        '
        ' ReportTittleBindingSource
        '
        Me.ReportTittleBindingSource.DataMember = "ReportTittle"
        Me.ReportTittleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' ConditionCmb
        '
        Me.ConditionCmb.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ConditionCmb.FormattingEnabled = True
        Me.ConditionCmb.Items.AddRange(New Object() {"Default Report", "By Mode Of Payment", "By Party", "By Employee", "By User", "By Voucher Status", "By Item", "By Category", "By Manufacturer", "By Tax Class", "By Mode Of Item", "By Section", "By Pricelist", "Consolidated Filters"})
        Me.ConditionCmb.Location = New System.Drawing.Point(100, 169)
        Me.ConditionCmb.Name = "ConditionCmb"
        Me.ConditionCmb.Size = New System.Drawing.Size(157, 21)
        Me.ConditionCmb.TabIndex = 368
        '
        ' Button10
        '
        Me.Button10.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button10.FlatAppearance.BorderColor = Color.Black
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button10.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button10.FlatStyle = FlatStyle.Flat
        Me.Button10.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button10.ForeColor = Color.White
        Me.Button10.Location = New System.Drawing.Point(9, 145)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(91, 20)
        Me.Button10.TabIndex = 379
        Me.Button10.Text = "To Date"
        Me.Button10.TextAlign = ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        ' Button9
        '
        Me.Button9.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button9.FlatAppearance.BorderColor = Color.Black
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button9.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button9.FlatStyle = FlatStyle.Flat
        Me.Button9.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button9.ForeColor = Color.White
        Me.Button9.Location = New System.Drawing.Point(9, 121)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(91, 20)
        Me.Button9.TabIndex = 378
        Me.Button9.Text = "From Date"
        Me.Button9.TextAlign = ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        ' DateTimePicker2
        '
        Me.DateTimePicker2.Format = DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(99, 145)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(158, 20)
        Me.DateTimePicker2.TabIndex = 377
        '
        ' DateTimePicker1
        '
        Me.DateTimePicker1.Format = DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(99, 121)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(158, 20)
        Me.DateTimePicker1.TabIndex = 376
        '
        ' ComboBox4
        '
        Me.ComboBox4.BackColor = Color.White
        Me.ComboBox4.DataSource = Me.BranchHeadTblBindingSource1
        Me.ComboBox4.DisplayMember = "BranchName"
        Me.ComboBox4.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(100, 96)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox4.TabIndex = 224
        '
        ' BranchHeadTblBindingSource1
        '
        Me.BranchHeadTblBindingSource1.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        ' Button12
        '
        Me.Button12.BackColor = Color.Purple
        Me.Button12.FlatAppearance.BorderColor = Color.Black
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = Color.Purple
        Me.Button12.FlatAppearance.MouseOverBackColor = Color.Purple
        Me.Button12.FlatStyle = FlatStyle.Flat
        Me.Button12.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button12.ForeColor = Color.White
        Me.Button12.Location = New System.Drawing.Point(9, 96)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(91, 21)
        Me.Button12.TabIndex = 223
        Me.Button12.Text = "Dest Branch"
        Me.Button12.TextAlign = ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        ' Button2
        '
        Me.Button2.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button2.FlatAppearance.BorderColor = Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button2.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button2.FlatStyle = FlatStyle.Flat
        Me.Button2.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button2.ForeColor = Color.White
        Me.Button2.Location = New System.Drawing.Point(9, 71)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 21)
        Me.Button2.TabIndex = 212
        Me.Button2.Text = "Branch"
        Me.Button2.TextAlign = ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        ' Button1
        '
        Me.Button1.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button1.FlatAppearance.BorderColor = Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button1.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button1.FlatStyle = FlatStyle.Flat
        Me.Button1.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button1.ForeColor = Color.White
        Me.Button1.Location = New System.Drawing.Point(9, 46)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 21)
        Me.Button1.TabIndex = 211
        Me.Button1.Text = "Voucher"
        Me.Button1.TextAlign = ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        ' VoucherCmb
        '
        Me.VoucherCmb.DataSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherCmb.DisplayMember = "VoucherName"
        Me.VoucherCmb.DropDownStyle = ComboBoxStyle.DropDownList
        Me.VoucherCmb.FormattingEnabled = True
        Me.VoucherCmb.Location = New System.Drawing.Point(100, 46)
        Me.VoucherCmb.Name = "VoucherCmb"
        Me.VoucherCmb.Size = New System.Drawing.Size(157, 21)
        Me.VoucherCmb.TabIndex = 1
        '
        ' VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' ComboBox1
        '
        Me.ComboBox1.DataSource = Me.BranchHeadTblBindingSource
        Me.ComboBox1.DisplayMember = "BranchName"
        Me.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(100, 71)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox1.TabIndex = 195
        '
        ' BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' VoucherSettingTBLTableAdapter
        '
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
        '
        ' BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        ' TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        '
        ' TableAdapterManager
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
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Me.BranchHeadTblTableAdapter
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
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Me.TransactionsTBLTableAdapter
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Me.VoucherSettingTBLTableAdapter
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        ' TransactionsTBLDataGridView
        '
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.BackgroundColor = Color.White
        Me.TransactionsTBLDataGridView.BorderStyle = BorderStyle.None
        Me.TransactionsTBLDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal
        Me.TransactionsTBLDataGridView.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.[Single]
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.MSection, Me.MCountryOfOrigin, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.MSgstPer, Me.MSgstAmtTotal, Me.MCgstPer, Me.MCgstAmtTotal, Me.MIGstPer, Me.MIgstAmtTotal, Me.MCessPer, Me.MCessAmtTotal, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.MProfitPer, Me.MNonTaxableValue, Me.MFreeQty, Me.MFreeAmt, Me.MStockInHand})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        DataGridViewCellStyle1.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = Color.White
        DataGridViewCellStyle1.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        DataGridViewCellStyle1.ForeColor = SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = Color.Black
        DataGridViewCellStyle1.WrapMode = DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(114, 63)
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.[ReadOnly] = True
        Me.TransactionsTBLDataGridView.RowHeadersVisible = False
        Me.TransactionsTBLDataGridView.RowTemplate.Height = 26
        Me.TransactionsTBLDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(314, 161)
        Me.TransactionsTBLDataGridView.TabIndex = 390
        Me.TransactionsTBLDataGridView.Visible = False
        '
        ' DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "MDate"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "MBranch"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "MVoucherName"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "MVoucherType"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Voucher Type"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "MInvNo"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Inv No."
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "MTaxNo"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Tax No"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "MReference"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "MPriceList"
        Me.DataGridViewTextBoxColumn53.HeaderText = "PriceList"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "MEmployee"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Employee"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "MMop"
        Me.DataGridViewTextBoxColumn55.HeaderText = "MOP"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "MUser"
        Me.DataGridViewTextBoxColumn56.HeaderText = "User"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "MItemNameOthLang"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Item Oth Lang"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "MBarcode"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Barcode"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "MModeOfItem"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Mode Of Item"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "MCategory"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "MManufacturer"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "MRack"
        Me.DataGridViewTextBoxColumn67.HeaderText = "Rack"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.[ReadOnly] = True
        '
        ' MSection
        '
        Me.MSection.DataPropertyName = "MSection"
        Me.MSection.HeaderText = "Section"
        Me.MSection.Name = "MSection"
        Me.MSection.[ReadOnly] = True
        '
        ' MCountryOfOrigin
        '
        Me.MCountryOfOrigin.DataPropertyName = "MCountryOfOrigin"
        Me.MCountryOfOrigin.HeaderText = "CountryOfOrigin"
        Me.MCountryOfOrigin.Name = "MCountryOfOrigin"
        Me.MCountryOfOrigin.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "MBatchCode"
        Me.DataGridViewTextBoxColumn68.HeaderText = "Batch Code"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "MBatchExpiry"
        Me.DataGridViewTextBoxColumn69.HeaderText = "Expiry Date"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "MTaxClass"
        Me.DataGridViewTextBoxColumn70.HeaderText = "Tax Class"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "MTaxPer"
        DataGridViewCellStyle10.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn71.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn71.HeaderText = "Tax %"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "MQty"
        DataGridViewCellStyle11.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "N2"
        Me.DataGridViewTextBoxColumn72.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn72.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "MRate"
        DataGridViewCellStyle12.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N3"
        Me.DataGridViewTextBoxColumn75.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn75.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "MDiscountPercPerItem"
        DataGridViewCellStyle13.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N3"
        Me.DataGridViewTextBoxColumn76.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn76.HeaderText = "Discount % Per Item"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "MDiscAmtPerItem"
        DataGridViewCellStyle14.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N3"
        Me.DataGridViewTextBoxColumn77.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn77.HeaderText = "Discount Amt Per Item"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "MTaxableRatePerItem"
        DataGridViewCellStyle15.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N3"
        Me.DataGridViewTextBoxColumn78.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn78.HeaderText = "Taxable Rate Per Item"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "MTaxRatePerItem"
        DataGridViewCellStyle16.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N3"
        Me.DataGridViewTextBoxColumn79.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn79.HeaderText = "Tax Rate Per Item"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "MTaxableRateWithTax"
        DataGridViewCellStyle17.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N3"
        Me.DataGridViewTextBoxColumn80.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn80.HeaderText = "Taxable Rate With Tax"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.[ReadOnly] = True
        '
        ' MSgstPer
        '
        Me.MSgstPer.DataPropertyName = "MSgstPer"
        DataGridViewCellStyle18.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N3"
        Me.MSgstPer.DefaultCellStyle = DataGridViewCellStyle18
        Me.MSgstPer.HeaderText = "S GST %"
        Me.MSgstPer.Name = "MSgstPer"
        Me.MSgstPer.[ReadOnly] = True
        '
        ' MSgstAmtTotal
        '
        Me.MSgstAmtTotal.DataPropertyName = "MSgstAmtTotal"
        DataGridViewCellStyle19.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N3"
        Me.MSgstAmtTotal.DefaultCellStyle = DataGridViewCellStyle19
        Me.MSgstAmtTotal.HeaderText = "S GST Amt"
        Me.MSgstAmtTotal.Name = "MSgstAmtTotal"
        Me.MSgstAmtTotal.[ReadOnly] = True
        '
        ' MCgstPer
        '
        Me.MCgstPer.DataPropertyName = "MCgstPer"
        DataGridViewCellStyle20.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N3"
        Me.MCgstPer.DefaultCellStyle = DataGridViewCellStyle20
        Me.MCgstPer.HeaderText = "C GST %"
        Me.MCgstPer.Name = "MCgstPer"
        Me.MCgstPer.[ReadOnly] = True
        '
        ' MCgstAmtTotal
        '
        Me.MCgstAmtTotal.DataPropertyName = "MCgstAmtTotal"
        DataGridViewCellStyle21.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N3"
        Me.MCgstAmtTotal.DefaultCellStyle = DataGridViewCellStyle21
        Me.MCgstAmtTotal.HeaderText = "C GST Amt"
        Me.MCgstAmtTotal.Name = "MCgstAmtTotal"
        Me.MCgstAmtTotal.[ReadOnly] = True
        '
        ' MIGstPer
        '
        Me.MIGstPer.DataPropertyName = "MIGstPer"
        DataGridViewCellStyle22.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N3"
        Me.MIGstPer.DefaultCellStyle = DataGridViewCellStyle22
        Me.MIGstPer.HeaderText = "I  GST %"
        Me.MIGstPer.Name = "MIGstPer"
        Me.MIGstPer.[ReadOnly] = True
        '
        ' MIgstAmtTotal
        '
        Me.MIgstAmtTotal.DataPropertyName = "MIgstAmtTotal"
        DataGridViewCellStyle23.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N3"
        Me.MIgstAmtTotal.DefaultCellStyle = DataGridViewCellStyle23
        Me.MIgstAmtTotal.HeaderText = "I GST Amt"
        Me.MIgstAmtTotal.Name = "MIgstAmtTotal"
        Me.MIgstAmtTotal.[ReadOnly] = True
        '
        ' MCessPer
        '
        Me.MCessPer.DataPropertyName = "MCessPer"
        DataGridViewCellStyle24.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N3"
        Me.MCessPer.DefaultCellStyle = DataGridViewCellStyle24
        Me.MCessPer.HeaderText = "Cess %"
        Me.MCessPer.Name = "MCessPer"
        Me.MCessPer.[ReadOnly] = True
        '
        ' MCessAmtTotal
        '
        Me.MCessAmtTotal.DataPropertyName = "MCessAmtTotal"
        DataGridViewCellStyle25.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N3"
        Me.MCessAmtTotal.DefaultCellStyle = DataGridViewCellStyle25
        Me.MCessAmtTotal.HeaderText = "Cess Amt"
        Me.MCessAmtTotal.Name = "MCessAmtTotal"
        Me.MCessAmtTotal.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "MGrandTotal"
        DataGridViewCellStyle26.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N3"
        Me.DataGridViewTextBoxColumn89.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn89.HeaderText = "Grand Total"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "MDiscountTotal"
        DataGridViewCellStyle27.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N3"
        Me.DataGridViewTextBoxColumn90.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn90.HeaderText = "Discount Total"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "MTaxableTotal"
        DataGridViewCellStyle28.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N3"
        Me.DataGridViewTextBoxColumn91.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn91.HeaderText = "Taxable Total"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "MTaxTotal"
        DataGridViewCellStyle29.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N3"
        Me.DataGridViewTextBoxColumn92.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn92.HeaderText = "Tax Total"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "MNetTotal"
        DataGridViewCellStyle30.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "N3"
        Me.DataGridViewTextBoxColumn93.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn93.HeaderText = "Net Total"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "MLineDescription"
        Me.DataGridViewTextBoxColumn100.HeaderText = "Line Description"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "MProcessStatus"
        Me.DataGridViewTextBoxColumn107.HeaderText = "Importing Status"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "MCostRate"
        DataGridViewCellStyle31.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N3"
        Me.DataGridViewTextBoxColumn94.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn94.HeaderText = "Cost Rate"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "MProfitPerQty"
        DataGridViewCellStyle32.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "N3"
        Me.DataGridViewTextBoxColumn98.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn98.HeaderText = "Profit Per Qty"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "MProfitTotal"
        DataGridViewCellStyle33.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Format = "N3"
        Me.DataGridViewTextBoxColumn99.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn99.HeaderText = "Profit Total"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.[ReadOnly] = True
        '
        ' MProfitPer
        '
        Me.MProfitPer.DataPropertyName = "MProfitPer"
        Me.MProfitPer.HeaderText = "Profit %"
        Me.MProfitPer.Name = "MProfitPer"
        Me.MProfitPer.[ReadOnly] = True
        '
        ' MNonTaxableValue
        '
        Me.MNonTaxableValue.DataPropertyName = "MNonTaxableValue"
        DataGridViewCellStyle34.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Format = "N3"
        Me.MNonTaxableValue.DefaultCellStyle = DataGridViewCellStyle34
        Me.MNonTaxableValue.HeaderText = "NonTaxableValue"
        Me.MNonTaxableValue.Name = "MNonTaxableValue"
        Me.MNonTaxableValue.[ReadOnly] = True
        Me.MNonTaxableValue.Visible = False
        '
        ' MFreeQty
        '
        Me.MFreeQty.DataPropertyName = "MFreeQty"
        DataGridViewCellStyle35.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Format = "n2"
        Me.MFreeQty.DefaultCellStyle = DataGridViewCellStyle35
        Me.MFreeQty.HeaderText = "FreeQty"
        Me.MFreeQty.Name = "MFreeQty"
        Me.MFreeQty.[ReadOnly] = True
        '
        ' MFreeAmt
        '
        Me.MFreeAmt.DataPropertyName = "MFreeAmt"
        DataGridViewCellStyle36.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "n2"
        Me.MFreeAmt.DefaultCellStyle = DataGridViewCellStyle36
        Me.MFreeAmt.HeaderText = "FreeAmt"
        Me.MFreeAmt.Name = "MFreeAmt"
        Me.MFreeAmt.[ReadOnly] = True
        '
        ' MStockInHand
        '
        Me.MStockInHand.DataPropertyName = "MStockInHand"
        DataGridViewCellStyle37.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Format = "N2"
        DataGridViewCellStyle37.NullValue = "0"
        Me.MStockInHand.DefaultCellStyle = DataGridViewCellStyle37
        Me.MStockInHand.HeaderText = "StockInHand"
        Me.MStockInHand.Name = "MStockInHand"
        Me.MStockInHand.[ReadOnly] = True
        '
        ' FillByDateRangeToolStrip
        '
        Me.FillByDateRangeToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.FillByDateRangeToolStrip.Items.AddRange(New ToolStripItem() {Me.MDateToolStripLabel, Me.MDateToolStripTextBox, Me.MDate2ToolStripLabel, Me.MDate2ToolStripTextBox, Me.FillByDateRangeToolStripButton})
        Me.FillByDateRangeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByDateRangeToolStrip.Name = "FillByDateRangeToolStrip"
        Me.FillByDateRangeToolStrip.Size = New System.Drawing.Size(996, 25)
        Me.FillByDateRangeToolStrip.TabIndex = 391
        Me.FillByDateRangeToolStrip.Text = "FillByDateRangeToolStrip"
        Me.FillByDateRangeToolStrip.Visible = False
        '
        ' MDateToolStripLabel
        '
        Me.MDateToolStripLabel.Name = "MDateToolStripLabel"
        Me.MDateToolStripLabel.Size = New System.Drawing.Size(45, 22)
        Me.MDateToolStripLabel.Text = "MDate:"
        '
        ' MDateToolStripTextBox
        '
        Me.MDateToolStripTextBox.Font = New Font("Segoe UI", 9.0!)
        Me.MDateToolStripTextBox.Name = "MDateToolStripTextBox"
        Me.MDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        ' MDate2ToolStripLabel
        '
        Me.MDate2ToolStripLabel.Name = "MDate2ToolStripLabel"
        Me.MDate2ToolStripLabel.Size = New System.Drawing.Size(51, 22)
        Me.MDate2ToolStripLabel.Text = "MDate2:"
        '
        ' MDate2ToolStripTextBox
        '
        Me.MDate2ToolStripTextBox.Font = New Font("Segoe UI", 9.0!)
        Me.MDate2ToolStripTextBox.Name = "MDate2ToolStripTextBox"
        Me.MDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        ' FillByDateRangeToolStripButton
        '
        Me.FillByDateRangeToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text
        Me.FillByDateRangeToolStripButton.Name = "FillByDateRangeToolStripButton"
        Me.FillByDateRangeToolStripButton.Size = New System.Drawing.Size(96, 22)
        Me.FillByDateRangeToolStripButton.Text = "FillByDateRange"
        '
        ' pvrptgenat
        '
        Me.pvrptgenat.AutoSize = True
        Me.pvrptgenat.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.pvrptgenat.Location = New System.Drawing.Point(6, 23)
        Me.pvrptgenat.Name = "pvrptgenat"
        Me.pvrptgenat.Size = New System.Drawing.Size(70, 13)
        Me.pvrptgenat.TabIndex = 390
        Me.pvrptgenat.Text = "Generated At"
        Me.pvrptgenat.Visible = False
        '
        ' pvdatebetween
        '
        Me.pvdatebetween.AutoSize = True
        Me.pvdatebetween.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.pvdatebetween.Location = New System.Drawing.Point(6, 4)
        Me.pvdatebetween.Name = "pvdatebetween"
        Me.pvdatebetween.Size = New System.Drawing.Size(75, 13)
        Me.pvdatebetween.TabIndex = 389
        Me.pvdatebetween.Text = "Date Between"
        Me.pvdatebetween.Visible = False
        '
        ' pvtittle
        '
        Me.pvtittle.Dock = DockStyle.Top
        Me.pvtittle.Font = New Font("Arial", 12.0!, FontStyle.Bold, GraphicsUnit.Point, 0)
        Me.pvtittle.Location = New System.Drawing.Point(0, 0)
        Me.pvtittle.Name = "pvtittle"
        Me.pvtittle.Size = New System.Drawing.Size(267, 41)
        Me.pvtittle.TabIndex = 388
        Me.pvtittle.Text = "Tittle"
        Me.pvtittle.TextAlign = ContentAlignment.MiddleCenter
        Me.pvtittle.Visible = False
        '
        ' pttempsettlink
        '
        Me.pttempsettlink.AutoSize = True
        Me.pttempsettlink.BackColor = SystemColors.ControlLight
        Me.pttempsettlink.Location = New System.Drawing.Point(356, 93)
        Me.pttempsettlink.Name = "pttempsettlink"
        Me.pttempsettlink.Size = New System.Drawing.Size(34, 13)
        Me.pttempsettlink.TabIndex = 387
        Me.pttempsettlink.TabStop = True
        Me.pttempsettlink.Text = "Menu"
        '
        ' pvtemplatepreviewbtn
        '
        Me.pvtemplatepreviewbtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.pvtemplatepreviewbtn.FlatAppearance.BorderColor = Color.Black
        Me.pvtemplatepreviewbtn.FlatAppearance.BorderSize = 0
        Me.pvtemplatepreviewbtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.pvtemplatepreviewbtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.pvtemplatepreviewbtn.FlatStyle = FlatStyle.Flat
        Me.pvtemplatepreviewbtn.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.pvtemplatepreviewbtn.ForeColor = Color.White
        Me.pvtemplatepreviewbtn.Location = New System.Drawing.Point(409, 89)
        Me.pvtemplatepreviewbtn.Name = "pvtemplatepreviewbtn"
        Me.pvtemplatepreviewbtn.Size = New System.Drawing.Size(69, 21)
        Me.pvtemplatepreviewbtn.TabIndex = 386
        Me.pvtemplatepreviewbtn.Text = "Preview"
        Me.pvtemplatepreviewbtn.UseVisualStyleBackColor = False
        '
        ' Button53
        '
        Me.Button53.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button53.FlatAppearance.BorderColor = Color.Black
        Me.Button53.FlatAppearance.BorderSize = 0
        Me.Button53.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button53.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button53.FlatStyle = FlatStyle.Flat
        Me.Button53.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button53.ForeColor = Color.White
        Me.Button53.Location = New System.Drawing.Point(98, 89)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(67, 21)
        Me.Button53.TabIndex = 384
        Me.Button53.Text = "Template"
        Me.Button53.TextAlign = ContentAlignment.MiddleLeft
        Me.Button53.UseVisualStyleBackColor = False
        '
        ' pvtemplatescmb
        '
        Me.pvtemplatescmb.DropDownStyle = ComboBoxStyle.DropDownList
        Me.pvtemplatescmb.FormattingEnabled = True
        Me.pvtemplatescmb.Location = New System.Drawing.Point(165, 89)
        Me.pvtemplatescmb.Name = "pvtemplatescmb"
        Me.pvtemplatescmb.Size = New System.Drawing.Size(245, 21)
        Me.pvtemplatescmb.TabIndex = 383
        '
        ' Panel1
        '
        Me.Panel1.BackColor = Color.White
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Dock = DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1113, 56)
        Me.Panel1.TabIndex = 392
        '
        ' Panel10
        '
        Me.Panel10.Controls.Add(Me.Button5)
        Me.Panel10.Controls.Add(Me.pvrptgenat)
        Me.Panel10.Controls.Add(Me.CloseBtn)
        Me.Panel10.Controls.Add(Me.pvdatebetween)
        Me.Panel10.Dock = DockStyle.Right
        Me.Panel10.Location = New System.Drawing.Point(690, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(423, 56)
        Me.Panel10.TabIndex = 393
        '
        ' Button5
        '
        Me.Button5.BackColor = Color.White
        Me.Button5.Dock = DockStyle.Right
        Me.Button5.FlatAppearance.BorderColor = Color.Black
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = SystemColors.ActiveBorder
        Me.Button5.FlatAppearance.MouseOverBackColor = SystemColors.ActiveBorder
        Me.Button5.FlatStyle = FlatStyle.Flat
        Me.Button5.Font = New Font("Impact", 12.0!, FontStyle.Bold, GraphicsUnit.Point, 0)
        Me.Button5.ForeColor = Color.Black
        Me.Button5.Location = New System.Drawing.Point(297, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 56)
        Me.Button5.TabIndex = 393
        Me.Button5.Text = "_"
        Me.Button5.UseVisualStyleBackColor = False
        '
        ' CloseBtn
        '
        Me.CloseBtn.BackColor = Color.White
        Me.CloseBtn.Dock = DockStyle.Right
        Me.CloseBtn.FlatAppearance.BorderColor = Color.Black
        Me.CloseBtn.FlatAppearance.BorderSize = 0
        Me.CloseBtn.FlatAppearance.MouseDownBackColor = SystemColors.ActiveBorder
        Me.CloseBtn.FlatAppearance.MouseOverBackColor = SystemColors.ActiveBorder
        Me.CloseBtn.FlatStyle = FlatStyle.Flat
        Me.CloseBtn.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.CloseBtn.ForeColor = Color.Black
        Me.CloseBtn.Location = New System.Drawing.Point(339, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(84, 56)
        Me.CloseBtn.TabIndex = 392
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        ' Panel9
        '
        Me.Panel9.Controls.Add(Me.ToExcel)
        Me.Panel9.Controls.Add(Me.SummarizeBtn)
        Me.Panel9.Controls.Add(Me.ColumnBtn)
        Me.Panel9.Controls.Add(Me.PrintBtn)
        Me.Panel9.Controls.Add(Me.Button18)
        Me.Panel9.Dock = DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(370, 56)
        Me.Panel9.TabIndex = 391
        Me.Panel9.Visible = False
        '
        ' ToExcel
        '
        Me.ToExcel.BackColor = Color.FromArgb(0, 64, 64)
        Me.ToExcel.FlatAppearance.BorderColor = Color.Black
        Me.ToExcel.FlatAppearance.BorderSize = 0
        Me.ToExcel.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.ToExcel.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.ToExcel.FlatStyle = FlatStyle.Flat
        Me.ToExcel.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.ToExcel.ForeColor = Color.White
        Me.ToExcel.Image = CType(resources.GetObject("ToExcel.Image"), Image)
        Me.ToExcel.Location = New System.Drawing.Point(54, 6)
        Me.ToExcel.Name = "ToExcel"
        Me.ToExcel.Size = New System.Drawing.Size(45, 45)
        Me.ToExcel.TabIndex = 22263
        Me.ToExcel.TextAlign = ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.ToExcel, "Excel - Export")
        Me.ToExcel.UseVisualStyleBackColor = False
        '
        ' SummarizeBtn
        '
        Me.SummarizeBtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.SummarizeBtn.BackgroundImage = CType(resources.GetObject("SummarizeBtn.BackgroundImage"), Image)
        Me.SummarizeBtn.BackgroundImageLayout = ImageLayout.Center
        Me.SummarizeBtn.FlatAppearance.BorderColor = Color.Olive
        Me.SummarizeBtn.FlatAppearance.BorderSize = 0
        Me.SummarizeBtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.SummarizeBtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.SummarizeBtn.FlatStyle = FlatStyle.Flat
        Me.SummarizeBtn.Font = New Font("Arial", 14.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.SummarizeBtn.ForeColor = Color.White
        Me.SummarizeBtn.Location = New System.Drawing.Point(195, 6)
        Me.SummarizeBtn.Name = "SummarizeBtn"
        Me.SummarizeBtn.Size = New System.Drawing.Size(45, 45)
        Me.SummarizeBtn.TabIndex = 22262
        Me.SummarizeBtn.TextAlign = ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.SummarizeBtn, "Summarize")
        Me.SummarizeBtn.UseVisualStyleBackColor = False
        '
        ' ColumnBtn
        '
        Me.ColumnBtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.ColumnBtn.BackgroundImage = CType(resources.GetObject("ColumnBtn.BackgroundImage"), Image)
        Me.ColumnBtn.BackgroundImageLayout = ImageLayout.Center
        Me.ColumnBtn.FlatAppearance.BorderColor = Color.Olive
        Me.ColumnBtn.FlatAppearance.BorderSize = 0
        Me.ColumnBtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.ColumnBtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.ColumnBtn.FlatStyle = FlatStyle.Flat
        Me.ColumnBtn.Font = New Font("Arial", 14.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.ColumnBtn.ForeColor = Color.White
        Me.ColumnBtn.Location = New System.Drawing.Point(148, 6)
        Me.ColumnBtn.Name = "ColumnBtn"
        Me.ColumnBtn.Size = New System.Drawing.Size(45, 45)
        Me.ColumnBtn.TabIndex = 22261
        Me.ColumnBtn.TextAlign = ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.ColumnBtn, "Enable / Disable Columns")
        Me.ColumnBtn.UseVisualStyleBackColor = False
        '
        ' PrintBtn
        '
        Me.PrintBtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.PrintBtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.PrintBtn.FlatAppearance.BorderColor = Color.White
        Me.PrintBtn.FlatAppearance.BorderSize = 0
        Me.PrintBtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.PrintBtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.PrintBtn.FlatStyle = FlatStyle.Flat
        Me.PrintBtn.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.PrintBtn.ForeColor = Color.White
        Me.PrintBtn.Image = CType(resources.GetObject("PrintBtn.Image"), Image)
        Me.PrintBtn.Location = New System.Drawing.Point(7, 6)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(45, 45)
        Me.PrintBtn.TabIndex = 22259
        Me.PrintBtn.TextAlign = ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.PrintBtn, "Print")
        Me.PrintBtn.UseVisualStyleBackColor = False
        '
        ' Button18
        '
        Me.Button18.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button18.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button18.FlatAppearance.BorderColor = Color.White
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.Button18.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.Button18.FlatStyle = FlatStyle.Flat
        Me.Button18.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button18.ForeColor = Color.White
        Me.Button18.Image = CType(resources.GetObject("Button18.Image"), Image)
        Me.Button18.Location = New System.Drawing.Point(101, 6)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(45, 45)
        Me.Button18.TabIndex = 22260
        Me.Button18.TextAlign = ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button18, "Open Voucher")
        Me.Button18.UseVisualStyleBackColor = False
        '
        ' OldDt
        '
        Me.OldDt.Format = DateTimePickerFormat.[Short]
        Me.OldDt.Location = New System.Drawing.Point(254, 36)
        Me.OldDt.Name = "OldDt"
        Me.OldDt.Size = New System.Drawing.Size(85, 20)
        Me.OldDt.TabIndex = 394
        Me.OldDt.Value = New System.DateTime(1800, 3, 20, 0, 0, 0, 0)
        '
        ' StockBtn
        '
        Me.StockBtn.BackColor = Color.FromArgb(0, 64, 64)
        Me.StockBtn.BackgroundImageLayout = ImageLayout.Center
        Me.StockBtn.FlatAppearance.BorderColor = Color.Olive
        Me.StockBtn.FlatAppearance.BorderSize = 0
        Me.StockBtn.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.StockBtn.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.StockBtn.FlatStyle = FlatStyle.Flat
        Me.StockBtn.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.StockBtn.ForeColor = Color.White
        Me.StockBtn.Location = New System.Drawing.Point(254, 15)
        Me.StockBtn.Name = "StockBtn"
        Me.StockBtn.Size = New System.Drawing.Size(85, 25)
        Me.StockBtn.TabIndex = 22263
        Me.StockBtn.Text = "AvailableStk"
        Me.StockBtn.TextAlign = ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.StockBtn, "Summarize")
        Me.StockBtn.UseVisualStyleBackColor = False
        '
        ' ColumnsBtn
        '
        Me.ColumnsBtn.Location = New System.Drawing.Point(178, 25)
        Me.ColumnsBtn.Name = "ColumnsBtn"
        Me.ColumnsBtn.Size = New System.Drawing.Size(55, 28)
        Me.ColumnsBtn.TabIndex = 22262
        Me.ColumnsBtn.Text = "Columns"
        Me.ColumnsBtn.UseVisualStyleBackColor = True
        '
        ' ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = BorderStyle.None
        ReportDataSource1.Name = "CompanyHead"
        ReportDataSource1.Value = Me.CompanyTBLBindingSource
        ReportDataSource2.Name = "ReportTittle"
        ReportDataSource2.Value = Me.ReportTittleBindingSource
        ReportDataSource3.Name = "TransactionItem"
        ReportDataSource3.Value = Me.TransactionsTBLBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.TransactItem.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(645, 42)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(291, 182)
        Me.ReportViewer1.TabIndex = 392
        Me.ReportViewer1.Visible = False
        '
        ' Button4
        '
        Me.Button4.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button4.FlatAppearance.BorderColor = Color.Black
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button4.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button4.FlatStyle = FlatStyle.Flat
        Me.Button4.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button4.ForeColor = Color.White
        Me.Button4.Location = New System.Drawing.Point(9, 169)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 21)
        Me.Button4.TabIndex = 392
        Me.Button4.Text = "Condition"
        Me.Button4.TextAlign = ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        ' Panel7
        '
        Me.Panel7.Controls.Add(Me.OldDt)
        Me.Panel7.Controls.Add(Me.ColumnsBtn)
        Me.Panel7.Controls.Add(Me.StockBtn)
        Me.Panel7.Controls.Add(Me.CLTraItmRptDataGridView)
        Me.Panel7.Controls.Add(Me.ViewTxt)
        Me.Panel7.Controls.Add(Me.reportgeneratedtime)
        Me.Panel7.Controls.Add(Me.generatedatpicker)
        Me.Panel7.Controls.Add(Me.ReportTittleDataGridView)
        Me.Panel7.Controls.Add(Me.CompanyTBLDataGridView)
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(72, 18)
        Me.Panel7.TabIndex = 1
        '
        ' CLTraItmRptDataGridView
        '
        Me.CLTraItmRptDataGridView.AllowUserToAddRows = False
        Me.CLTraItmRptDataGridView.AllowUserToDeleteRows = False
        Me.CLTraItmRptDataGridView.AutoGenerateColumns = False
        Me.CLTraItmRptDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CLTraItmRptDataGridView.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.iProfitPer, Me.iNonTaxableAmt, Me.iFreeQty, Me.iFreeAmt, Me.iStockInHand})
        Me.CLTraItmRptDataGridView.DataSource = Me.CLTraItmRptBindingSource
        Me.CLTraItmRptDataGridView.Location = New System.Drawing.Point(183, 77)
        Me.CLTraItmRptDataGridView.Name = "CLTraItmRptDataGridView"
        Me.CLTraItmRptDataGridView.[ReadOnly] = True
        Me.CLTraItmRptDataGridView.Size = New System.Drawing.Size(244, 138)
        Me.CLTraItmRptDataGridView.TabIndex = 396
        '
        ' DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "iDate"
        Me.DataGridViewTextBoxColumn24.HeaderText = "iDate"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "iBranch"
        Me.DataGridViewTextBoxColumn25.HeaderText = "iBranch"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "iVoucher"
        Me.DataGridViewTextBoxColumn26.HeaderText = "iVoucher"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "iVoucherType"
        Me.DataGridViewTextBoxColumn27.HeaderText = "iVoucherType"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "iInvNo"
        Me.DataGridViewTextBoxColumn28.HeaderText = "iInvNo"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "iParty"
        Me.DataGridViewTextBoxColumn29.HeaderText = "iParty"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "iTaxNo"
        Me.DataGridViewTextBoxColumn30.HeaderText = "iTaxNo"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "iReference"
        Me.DataGridViewTextBoxColumn31.HeaderText = "iReference"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "iPriceList"
        Me.DataGridViewTextBoxColumn32.HeaderText = "iPriceList"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "iEmployee"
        Me.DataGridViewTextBoxColumn33.HeaderText = "iEmployee"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "iMOP"
        Me.DataGridViewTextBoxColumn34.HeaderText = "iMOP"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "iUser"
        Me.DataGridViewTextBoxColumn35.HeaderText = "iUser"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "iItemName"
        Me.DataGridViewTextBoxColumn36.HeaderText = "iItemName"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "iItemOthLang"
        Me.DataGridViewTextBoxColumn37.HeaderText = "iItemOthLang"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "iItemCode"
        Me.DataGridViewTextBoxColumn38.HeaderText = "iItemCode"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "iBarcode"
        Me.DataGridViewTextBoxColumn39.HeaderText = "iBarcode"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "iModeOfItem"
        Me.DataGridViewTextBoxColumn40.HeaderText = "iModeOfItem"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "iUnit"
        Me.DataGridViewTextBoxColumn41.HeaderText = "iUnit"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "iCategory"
        Me.DataGridViewTextBoxColumn42.HeaderText = "iCategory"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "iManufacturer"
        Me.DataGridViewTextBoxColumn43.HeaderText = "iManufacturer"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "iRack"
        Me.DataGridViewTextBoxColumn44.HeaderText = "iRack"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "iSection"
        Me.DataGridViewTextBoxColumn52.HeaderText = "iSection"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "iCountryOfOrigin"
        Me.DataGridViewTextBoxColumn58.HeaderText = "iCountryOfOrigin"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "iBatchCode"
        Me.DataGridViewTextBoxColumn73.HeaderText = "iBatchCode"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "iExpiryDate"
        Me.DataGridViewTextBoxColumn74.HeaderText = "iExpiryDate"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "iTaxClass"
        Me.DataGridViewTextBoxColumn81.HeaderText = "iTaxClass"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "iTaxPer"
        Me.DataGridViewTextBoxColumn82.HeaderText = "iTaxPer"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "iQty"
        Me.DataGridViewTextBoxColumn83.HeaderText = "iQty"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "iRate"
        Me.DataGridViewTextBoxColumn84.HeaderText = "iRate"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "iDiscountPerPerItem"
        Me.DataGridViewTextBoxColumn85.HeaderText = "iDiscountPerPerItem"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "iDiscountAmtPerItem"
        Me.DataGridViewTextBoxColumn86.HeaderText = "iDiscountAmtPerItem"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "iTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn87.HeaderText = "iTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "iTaxRatePerItem"
        Me.DataGridViewTextBoxColumn88.HeaderText = "iTaxRatePerItem"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "iTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn95.HeaderText = "iTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "iSGSTPer"
        Me.DataGridViewTextBoxColumn96.HeaderText = "iSGSTPer"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "iSGSTAmt"
        Me.DataGridViewTextBoxColumn97.HeaderText = "iSGSTAmt"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "iCGSTPer"
        Me.DataGridViewTextBoxColumn101.HeaderText = "iCGSTPer"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "iCGSTAmt"
        Me.DataGridViewTextBoxColumn102.HeaderText = "iCGSTAmt"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "iIGSTPer"
        Me.DataGridViewTextBoxColumn103.HeaderText = "iIGSTPer"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "iIGSTAmt"
        Me.DataGridViewTextBoxColumn104.HeaderText = "iIGSTAmt"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "iCessPer"
        Me.DataGridViewTextBoxColumn105.HeaderText = "iCessPer"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "iCessAmt"
        Me.DataGridViewTextBoxColumn106.HeaderText = "iCessAmt"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "iGrandTotal"
        Me.DataGridViewTextBoxColumn108.HeaderText = "iGrandTotal"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "iDiscountTotal"
        Me.DataGridViewTextBoxColumn109.HeaderText = "iDiscountTotal"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "iTaxableTotal"
        Me.DataGridViewTextBoxColumn110.HeaderText = "iTaxableTotal"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "iTaxTotal"
        Me.DataGridViewTextBoxColumn111.HeaderText = "iTaxTotal"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "iNetTotal"
        Me.DataGridViewTextBoxColumn112.HeaderText = "iNetTotal"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "iLineDescription"
        Me.DataGridViewTextBoxColumn113.HeaderText = "iLineDescription"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "iImportingStatus"
        Me.DataGridViewTextBoxColumn114.HeaderText = "iImportingStatus"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "iCostRate"
        Me.DataGridViewTextBoxColumn115.HeaderText = "iCostRate"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "iProfitPerqty"
        Me.DataGridViewTextBoxColumn116.HeaderText = "iProfitPerqty"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "iProfitTotal"
        Me.DataGridViewTextBoxColumn117.HeaderText = "iProfitTotal"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.[ReadOnly] = True
        '
        ' iProfitPer
        '
        Me.iProfitPer.DataPropertyName = "iProfitPer"
        Me.iProfitPer.HeaderText = "iProfitPer"
        Me.iProfitPer.Name = "iProfitPer"
        Me.iProfitPer.[ReadOnly] = True
        '
        ' iNonTaxableAmt
        '
        Me.iNonTaxableAmt.DataPropertyName = "iNonTaxableAmt"
        Me.iNonTaxableAmt.HeaderText = "iNonTaxableAmt"
        Me.iNonTaxableAmt.Name = "iNonTaxableAmt"
        Me.iNonTaxableAmt.[ReadOnly] = True
        '
        ' iFreeQty
        '
        Me.iFreeQty.DataPropertyName = "iFreeQty"
        Me.iFreeQty.HeaderText = "iFreeQty"
        Me.iFreeQty.Name = "iFreeQty"
        Me.iFreeQty.[ReadOnly] = True
        '
        ' iFreeAmt
        '
        Me.iFreeAmt.DataPropertyName = "iFreeAmt"
        Me.iFreeAmt.HeaderText = "iFreeAmt"
        Me.iFreeAmt.Name = "iFreeAmt"
        Me.iFreeAmt.[ReadOnly] = True
        '
        ' iStockInHand
        '
        Me.iStockInHand.DataPropertyName = "iStockInHand"
        Me.iStockInHand.HeaderText = "iStockInHand"
        Me.iStockInHand.Name = "iStockInHand"
        Me.iStockInHand.[ReadOnly] = True
        '
        ' CLTraItmRptBindingSource
        '
        Me.CLTraItmRptBindingSource.DataMember = "CLTraItmRpt"
        Me.CLTraItmRptBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' ViewTxt
        '
        Me.ViewTxt.Location = New System.Drawing.Point(17, 84)
        Me.ViewTxt.Name = "ViewTxt"
        Me.ViewTxt.Size = New System.Drawing.Size(67, 20)
        Me.ViewTxt.TabIndex = 379
        '
        ' reportgeneratedtime
        '
        Me.reportgeneratedtime.Format = DateTimePickerFormat.Time
        Me.reportgeneratedtime.Location = New System.Drawing.Point(19, 152)
        Me.reportgeneratedtime.Name = "reportgeneratedtime"
        Me.reportgeneratedtime.Size = New System.Drawing.Size(112, 20)
        Me.reportgeneratedtime.TabIndex = 378
        '
        ' generatedatpicker
        '
        Me.generatedatpicker.Format = DateTimePickerFormat.[Short]
        Me.generatedatpicker.Location = New System.Drawing.Point(19, 126)
        Me.generatedatpicker.Name = "generatedatpicker"
        Me.generatedatpicker.Size = New System.Drawing.Size(112, 20)
        Me.generatedatpicker.TabIndex = 377
        '
        ' ReportTittleDataGridView
        '
        Me.ReportTittleDataGridView.AllowUserToAddRows = False
        Me.ReportTittleDataGridView.AllowUserToDeleteRows = False
        Me.ReportTittleDataGridView.AutoGenerateColumns = False
        Me.ReportTittleDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReportTittleDataGridView.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.ReportTittleDataGridView.DataSource = Me.ReportTittleBindingSource
        Me.ReportTittleDataGridView.Location = New System.Drawing.Point(19, 25)
        Me.ReportTittleDataGridView.Name = "ReportTittleDataGridView"
        Me.ReportTittleDataGridView.[ReadOnly] = True
        Me.ReportTittleDataGridView.Size = New System.Drawing.Size(135, 44)
        Me.ReportTittleDataGridView.TabIndex = 1
        '
        ' DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "RptID"
        Me.DataGridViewTextBoxColumn17.HeaderText = "RptID"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "RptBranch"
        Me.DataGridViewTextBoxColumn18.HeaderText = "RptBranch"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "RptTittle"
        Me.DataGridViewTextBoxColumn19.HeaderText = "RptTittle"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "RptDateFrmAndTo"
        Me.DataGridViewTextBoxColumn20.HeaderText = "RptDateFrmAndTo"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ReportGeneratedAt"
        Me.DataGridViewTextBoxColumn21.HeaderText = "ReportGeneratedAt"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "OpeningBalance"
        Me.DataGridViewTextBoxColumn22.HeaderText = "OpeningBalance"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.[ReadOnly] = True
        '
        ' CompanyTBLDataGridView
        '
        Me.CompanyTBLDataGridView.AllowUserToAddRows = False
        Me.CompanyTBLDataGridView.AllowUserToDeleteRows = False
        Me.CompanyTBLDataGridView.AutoGenerateColumns = False
        Me.CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CompanyTBLDataGridView.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.CompanyTBLDataGridView.DataSource = Me.CompanyTBLBindingSource
        Me.CompanyTBLDataGridView.Location = New System.Drawing.Point(112, 75)
        Me.CompanyTBLDataGridView.Name = "CompanyTBLDataGridView"
        Me.CompanyTBLDataGridView.[ReadOnly] = True
        Me.CompanyTBLDataGridView.Size = New System.Drawing.Size(65, 29)
        Me.CompanyTBLDataGridView.TabIndex = 0
        '
        ' DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ComID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ComID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ComName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ComName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ComTaxNo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ComTaxNo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ComCountry"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ComCountry"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ComState"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ComState"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ComAddress"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ComAddress"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.[ReadOnly] = True
        '
        ' DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "ComLogo"
        Me.DataGridViewImageColumn1.HeaderText = "ComLogo"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn7.HeaderText = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ComMajorCur"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ComMajorCur"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ComMinorCur"
        Me.DataGridViewTextBoxColumn9.HeaderText = "ComMinorCur"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ComSymbol"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ComSymbol"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn11.HeaderText = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn12.HeaderText = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn13.HeaderText = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ComBranch"
        Me.DataGridViewTextBoxColumn14.HeaderText = "ComBranch"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ComTaxType"
        Me.DataGridViewTextBoxColumn15.HeaderText = "ComTaxType"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ComStockCalculationMode"
        Me.DataGridViewTextBoxColumn16.HeaderText = "ComStockCalculationMode"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.[ReadOnly] = True
        '
        ' Panel2
        '
        Me.Panel2.BackColor = SystemColors.ControlLight
        Me.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel2.Dock = DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(273, 653)
        Me.Panel2.TabIndex = 389
        '
        ' TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = SystemColors.ActiveBorder
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel7, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel11, 0, 2)
        Me.TableLayoutPanel1.Dock = DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 13.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 39.13044!))
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 47.53623!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(273, 653)
        Me.TableLayoutPanel1.TabIndex = 393
        '
        ' Panel4
        '
        Me.Panel4.Controls.Add(Me.pvtittle)
        Me.Panel4.Controls.Add(Me.itemselection1)
        Me.Panel4.Controls.Add(Me.allbranchcheck)
        Me.Panel4.Controls.Add(Me.ContTitHead)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.ConditionCmb)
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Controls.Add(Me.Button10)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.Button12)
        Me.Panel4.Controls.Add(Me.DateTimePicker1)
        Me.Panel4.Controls.Add(Me.VoucherCmb)
        Me.Panel4.Controls.Add(Me.ComboBox4)
        Me.Panel4.Controls.Add(Me.DateTimePicker2)
        Me.Panel4.Controls.Add(Me.ComboBox1)
        Me.Panel4.Controls.Add(Me.MOPCmb)
        Me.Panel4.Controls.Add(Me.Modeofitemcmb)
        Me.Panel4.Controls.Add(Me.TaxClassCmb)
        Me.Panel4.Controls.Add(Me.ManufactCmb)
        Me.Panel4.Controls.Add(Me.CategoryCmb)
        Me.Panel4.Controls.Add(Me.SectionCmb)
        Me.Panel4.Controls.Add(Me.ItemCombo)
        Me.Panel4.Controls.Add(Me.PartyCombo)
        Me.Panel4.Controls.Add(Me.UserCmb)
        Me.Panel4.Controls.Add(Me.EmployeeCmb)
        Me.Panel4.Controls.Add(Me.PriceListCmb)
        Me.Panel4.Controls.Add(Me.StatusCmb)
        Me.Panel4.Dock = DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(3, 90)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(267, 249)
        Me.Panel4.TabIndex = 0
        '
        ' itemselection1
        '
        Me.itemselection1.BackColor = Color.Teal
        Me.itemselection1.FlatAppearance.BorderColor = Color.Black
        Me.itemselection1.FlatAppearance.BorderSize = 0
        Me.itemselection1.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.itemselection1.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.itemselection1.FlatStyle = FlatStyle.Flat
        Me.itemselection1.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.itemselection1.ForeColor = Color.White
        Me.itemselection1.Location = New System.Drawing.Point(84, 194)
        Me.itemselection1.Name = "itemselection1"
        Me.itemselection1.Size = New System.Drawing.Size(16, 21)
        Me.itemselection1.TabIndex = 384
        Me.itemselection1.Text = "i"
        Me.itemselection1.UseVisualStyleBackColor = False
        Me.itemselection1.Visible = False
        '
        ' allbranchcheck
        '
        Me.allbranchcheck.AutoSize = True
        Me.allbranchcheck.BackColor = Color.FromArgb(0, 64, 64)
        Me.allbranchcheck.FlatAppearance.BorderSize = 0
        Me.allbranchcheck.ForeColor = Color.White
        Me.allbranchcheck.Location = New System.Drawing.Point(62, 74)
        Me.allbranchcheck.Name = "allbranchcheck"
        Me.allbranchcheck.Size = New System.Drawing.Size(37, 17)
        Me.allbranchcheck.TabIndex = 402
        Me.allbranchcheck.Text = "All"
        Me.allbranchcheck.UseVisualStyleBackColor = False
        '
        ' ContTitHead
        '
        Me.ContTitHead.BackColor = Color.FromArgb(0, 64, 64)
        Me.ContTitHead.FlatAppearance.BorderColor = Color.Black
        Me.ContTitHead.FlatAppearance.BorderSize = 0
        Me.ContTitHead.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.ContTitHead.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.ContTitHead.FlatStyle = FlatStyle.Flat
        Me.ContTitHead.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.ContTitHead.ForeColor = Color.White
        Me.ContTitHead.Location = New System.Drawing.Point(9, 194)
        Me.ContTitHead.Name = "ContTitHead"
        Me.ContTitHead.Size = New System.Drawing.Size(91, 21)
        Me.ContTitHead.TabIndex = 394
        Me.ContTitHead.TextAlign = ContentAlignment.MiddleLeft
        Me.ContTitHead.UseVisualStyleBackColor = False
        Me.ContTitHead.Visible = False
        '
        ' Button3
        '
        Me.Button3.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button3.FlatAppearance.BorderColor = Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.Button3.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.Button3.FlatStyle = FlatStyle.Flat
        Me.Button3.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button3.ForeColor = Color.White
        Me.Button3.Location = New System.Drawing.Point(9, 222)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(248, 30)
        Me.Button3.TabIndex = 383
        Me.Button3.Text = "Show Report"
        Me.Button3.UseVisualStyleBackColor = False
        '
        ' MOPCmb
        '
        Me.MOPCmb.DropDownStyle = ComboBoxStyle.DropDownList
        Me.MOPCmb.FormattingEnabled = True
        Me.MOPCmb.Items.AddRange(New Object() {"Cash", "Credit", "Bank", "Mixed"})
        Me.MOPCmb.Location = New System.Drawing.Point(99, 194)
        Me.MOPCmb.Name = "MOPCmb"
        Me.MOPCmb.Size = New System.Drawing.Size(158, 21)
        Me.MOPCmb.TabIndex = 393
        Me.MOPCmb.Visible = False
        '
        ' Modeofitemcmb
        '
        Me.Modeofitemcmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.Modeofitemcmb.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.Modeofitemcmb.DropDownStyle = ComboBoxStyle.DropDownList
        Me.Modeofitemcmb.FormattingEnabled = True
        Me.Modeofitemcmb.Items.AddRange(New Object() {"GOODS", "SERVICES", "GROUP ITEMS", "FINISHED GOODS"})
        Me.Modeofitemcmb.Location = New System.Drawing.Point(100, 194)
        Me.Modeofitemcmb.Name = "Modeofitemcmb"
        Me.Modeofitemcmb.Size = New System.Drawing.Size(156, 21)
        Me.Modeofitemcmb.TabIndex = 401
        '
        ' TaxClassCmb
        '
        Me.TaxClassCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.TaxClassCmb.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.TaxClassCmb.DataSource = Me.TaxHeadTblBindingSource
        Me.TaxClassCmb.DisplayMember = "TaxSpecifcID"
        Me.TaxClassCmb.FormattingEnabled = True
        Me.TaxClassCmb.Location = New System.Drawing.Point(99, 194)
        Me.TaxClassCmb.Name = "TaxClassCmb"
        Me.TaxClassCmb.Size = New System.Drawing.Size(158, 21)
        Me.TaxClassCmb.TabIndex = 400
        Me.TaxClassCmb.Visible = False
        '
        ' TaxHeadTblBindingSource
        '
        Me.TaxHeadTblBindingSource.DataMember = "TaxHeadTbl"
        Me.TaxHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' ManufactCmb
        '
        Me.ManufactCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.ManufactCmb.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.ManufactCmb.DataSource = Me.ManufacturerTblBindingSource
        Me.ManufactCmb.DisplayMember = "ManufacturerName"
        Me.ManufactCmb.FormattingEnabled = True
        Me.ManufactCmb.Location = New System.Drawing.Point(99, 194)
        Me.ManufactCmb.Name = "ManufactCmb"
        Me.ManufactCmb.Size = New System.Drawing.Size(157, 21)
        Me.ManufactCmb.TabIndex = 399
        Me.ManufactCmb.Visible = False
        '
        ' ManufacturerTblBindingSource
        '
        Me.ManufacturerTblBindingSource.DataMember = "ManufacturerTbl"
        Me.ManufacturerTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' CategoryCmb
        '
        Me.CategoryCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.CategoryCmb.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.CategoryCmb.DataSource = Me.CategoryHeadBindingSource
        Me.CategoryCmb.DisplayMember = "CategoryName"
        Me.CategoryCmb.FormattingEnabled = True
        Me.CategoryCmb.Location = New System.Drawing.Point(99, 194)
        Me.CategoryCmb.Name = "CategoryCmb"
        Me.CategoryCmb.Size = New System.Drawing.Size(157, 21)
        Me.CategoryCmb.TabIndex = 398
        Me.CategoryCmb.Visible = False
        '
        ' CategoryHeadBindingSource
        '
        Me.CategoryHeadBindingSource.DataMember = "CategoryHead"
        Me.CategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' SectionCmb
        '
        Me.SectionCmb.DataSource = Me.SectionsTBLBindingSource
        Me.SectionCmb.DisplayMember = "SectionName"
        Me.SectionCmb.FormattingEnabled = True
        Me.SectionCmb.Location = New System.Drawing.Point(99, 194)
        Me.SectionCmb.Name = "SectionCmb"
        Me.SectionCmb.Size = New System.Drawing.Size(157, 21)
        Me.SectionCmb.TabIndex = 380
        Me.SectionCmb.Visible = False
        '
        ' SectionsTBLBindingSource
        '
        Me.SectionsTBLBindingSource.DataMember = "SectionsTBL"
        Me.SectionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' ItemCombo
        '
        Me.ItemCombo.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.ItemCombo.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.ItemCombo.DataSource = Me.ItemHeadTblBindingSource
        Me.ItemCombo.DisplayMember = "ItemCode"
        Me.ItemCombo.FormattingEnabled = True
        Me.ItemCombo.Location = New System.Drawing.Point(100, 194)
        Me.ItemCombo.Name = "ItemCombo"
        Me.ItemCombo.Size = New System.Drawing.Size(156, 21)
        Me.ItemCombo.TabIndex = 395
        Me.ItemCombo.Visible = False
        '
        ' ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' PartyCombo
        '
        Me.PartyCombo.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.PartyCombo.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.PartyCombo.DataSource = Me.LedgerHeadTblBindingSource
        Me.PartyCombo.DisplayMember = "LedName"
        Me.PartyCombo.FormattingEnabled = True
        Me.PartyCombo.Location = New System.Drawing.Point(100, 194)
        Me.PartyCombo.Name = "PartyCombo"
        Me.PartyCombo.Size = New System.Drawing.Size(157, 21)
        Me.PartyCombo.TabIndex = 394
        Me.PartyCombo.Visible = False
        '
        ' LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' UserCmb
        '
        Me.UserCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.UserCmb.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.UserCmb.DataSource = Me.UserAcc2BindingSource
        Me.UserCmb.DisplayMember = "UserName"
        Me.UserCmb.FormattingEnabled = True
        Me.UserCmb.Location = New System.Drawing.Point(100, 194)
        Me.UserCmb.Name = "UserCmb"
        Me.UserCmb.Size = New System.Drawing.Size(158, 21)
        Me.UserCmb.TabIndex = 396
        Me.UserCmb.Visible = False
        '
        ' UserAcc2BindingSource
        '
        Me.UserAcc2BindingSource.DataMember = "UserAcc2"
        Me.UserAcc2BindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' EmployeeCmb
        '
        Me.EmployeeCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.EmployeeCmb.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.EmployeeCmb.DataSource = Me.LedgerHeadTblBindingSource
        Me.EmployeeCmb.DisplayMember = "LedName"
        Me.EmployeeCmb.FormattingEnabled = True
        Me.EmployeeCmb.Location = New System.Drawing.Point(100, 194)
        Me.EmployeeCmb.Name = "EmployeeCmb"
        Me.EmployeeCmb.Size = New System.Drawing.Size(158, 21)
        Me.EmployeeCmb.TabIndex = 395
        Me.EmployeeCmb.Visible = False
        '
        ' PriceListCmb
        '
        Me.PriceListCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.PriceListCmb.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.PriceListCmb.DropDownStyle = ComboBoxStyle.DropDownList
        Me.PriceListCmb.FormattingEnabled = True
        Me.PriceListCmb.Items.AddRange(New Object() {"Cost Price", "Retail Price", "WholeSale Price", "Maximum Retail Price", "PriceList01", "PriceList02", "PriceList03", "PriceList04", "PriceList05"})
        Me.PriceListCmb.Location = New System.Drawing.Point(100, 194)
        Me.PriceListCmb.Name = "PriceListCmb"
        Me.PriceListCmb.Size = New System.Drawing.Size(157, 21)
        Me.PriceListCmb.TabIndex = 403
        Me.PriceListCmb.Visible = False
        '
        ' StatusCmb
        '
        Me.StatusCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.StatusCmb.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.StatusCmb.DropDownStyle = ComboBoxStyle.DropDownList
        Me.StatusCmb.FormattingEnabled = True
        Me.StatusCmb.Items.AddRange(New Object() {"Imported", "Non Imported", "Partially Imported"})
        Me.StatusCmb.Location = New System.Drawing.Point(100, 194)
        Me.StatusCmb.Name = "StatusCmb"
        Me.StatusCmb.Size = New System.Drawing.Size(157, 21)
        Me.StatusCmb.TabIndex = 397
        '
        ' Panel11
        '
        Me.Panel11.Controls.Add(Me.Secton2cmb)
        Me.Panel11.Controls.Add(Me.Button16)
        Me.Panel11.Controls.Add(Me.priselistcmb2)
        Me.Panel11.Controls.Add(Me.Pricelistlbl)
        Me.Panel11.Controls.Add(Me.itemSelection2)
        Me.Panel11.Controls.Add(Me.EmployeeConsoleCmb)
        Me.Panel11.Controls.Add(Me.Button15)
        Me.Panel11.Controls.Add(Me.Button111)
        Me.Panel11.Controls.Add(Me.TaxClass)
        Me.Panel11.Controls.Add(Me.TaxClassCombo)
        Me.Panel11.Controls.Add(Me.Button8)
        Me.Panel11.Controls.Add(Me.Button7)
        Me.Panel11.Controls.Add(Me.ComboBox2)
        Me.Panel11.Controls.Add(Me.CategoryCombo)
        Me.Panel11.Controls.Add(Me.Button6)
        Me.Panel11.Controls.Add(Me.Button11)
        Me.Panel11.Controls.Add(Me.Button13)
        Me.Panel11.Controls.Add(Me.Button14)
        Me.Panel11.Controls.Add(Me.PartyCmb)
        Me.Panel11.Controls.Add(Me.StatusCombo)
        Me.Panel11.Controls.Add(Me.ComboBox3)
        Me.Panel11.Controls.Add(Me.ComboBox5)
        Me.Panel11.Dock = DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(3, 345)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(267, 305)
        Me.Panel11.TabIndex = 2
        Me.Panel11.Visible = False
        '
        ' Secton2cmb
        '
        Me.Secton2cmb.DataSource = Me.SectionsTBLBindingSource
        Me.Secton2cmb.DisplayMember = "SectionName"
        Me.Secton2cmb.FormattingEnabled = True
        Me.Secton2cmb.Location = New System.Drawing.Point(84, 236)
        Me.Secton2cmb.Name = "Secton2cmb"
        Me.Secton2cmb.Size = New System.Drawing.Size(172, 21)
        Me.Secton2cmb.TabIndex = 406
        '
        ' Button16
        '
        Me.Button16.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button16.FlatAppearance.BorderColor = Color.Black
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button16.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button16.FlatStyle = FlatStyle.Flat
        Me.Button16.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button16.ForeColor = Color.White
        Me.Button16.Location = New System.Drawing.Point(9, 236)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 21)
        Me.Button16.TabIndex = 405
        Me.Button16.Text = "Section"
        Me.Button16.TextAlign = ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        ' priselistcmb2
        '
        Me.priselistcmb2.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.priselistcmb2.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.priselistcmb2.FormattingEnabled = True
        Me.priselistcmb2.Items.AddRange(New Object() {"Cost Price", "Retail Price", "WholeSale Price", "Maximum Retail Price", "PriceList01", "PriceList02", "PriceList03", "PriceList04", "PriceList05"})
        Me.priselistcmb2.Location = New System.Drawing.Point(84, 211)
        Me.priselistcmb2.Name = "priselistcmb2"
        Me.priselistcmb2.Size = New System.Drawing.Size(172, 21)
        Me.priselistcmb2.TabIndex = 404
        '
        ' Pricelistlbl
        '
        Me.Pricelistlbl.BackColor = Color.FromArgb(0, 64, 64)
        Me.Pricelistlbl.FlatAppearance.BorderColor = Color.Black
        Me.Pricelistlbl.FlatAppearance.BorderSize = 0
        Me.Pricelistlbl.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Pricelistlbl.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Pricelistlbl.FlatStyle = FlatStyle.Flat
        Me.Pricelistlbl.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Pricelistlbl.ForeColor = Color.White
        Me.Pricelistlbl.Location = New System.Drawing.Point(9, 211)
        Me.Pricelistlbl.Name = "Pricelistlbl"
        Me.Pricelistlbl.Size = New System.Drawing.Size(75, 21)
        Me.Pricelistlbl.TabIndex = 391
        Me.Pricelistlbl.Text = "Pricelist"
        Me.Pricelistlbl.TextAlign = ContentAlignment.MiddleLeft
        Me.Pricelistlbl.UseVisualStyleBackColor = False
        '
        ' itemSelection2
        '
        Me.itemSelection2.BackColor = Color.Teal
        Me.itemSelection2.FlatAppearance.BorderColor = Color.Black
        Me.itemSelection2.FlatAppearance.BorderSize = 0
        Me.itemSelection2.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.itemSelection2.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.itemSelection2.FlatStyle = FlatStyle.Flat
        Me.itemSelection2.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.itemSelection2.ForeColor = Color.White
        Me.itemSelection2.Location = New System.Drawing.Point(68, 136)
        Me.itemSelection2.Name = "itemSelection2"
        Me.itemSelection2.Size = New System.Drawing.Size(16, 21)
        Me.itemSelection2.TabIndex = 390
        Me.itemSelection2.Text = "i"
        Me.itemSelection2.UseVisualStyleBackColor = False
        '
        ' EmployeeConsoleCmb
        '
        Me.EmployeeConsoleCmb.DataSource = Me.LedgerHeadTblBindingSource1
        Me.EmployeeConsoleCmb.DisplayMember = "LedName"
        Me.EmployeeConsoleCmb.FormattingEnabled = True
        Me.EmployeeConsoleCmb.Location = New System.Drawing.Point(84, 32)
        Me.EmployeeConsoleCmb.Name = "EmployeeConsoleCmb"
        Me.EmployeeConsoleCmb.Size = New System.Drawing.Size(172, 21)
        Me.EmployeeConsoleCmb.TabIndex = 389
        '
        ' LedgerHeadTblBindingSource1
        '
        Me.LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        ' Button15
        '
        Me.Button15.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button15.FlatAppearance.BorderColor = Color.Black
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button15.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button15.FlatStyle = FlatStyle.Flat
        Me.Button15.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button15.ForeColor = Color.White
        Me.Button15.Location = New System.Drawing.Point(9, 32)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 21)
        Me.Button15.TabIndex = 388
        Me.Button15.Text = "Employee"
        Me.Button15.TextAlign = ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        ' Button111
        '
        Me.Button111.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button111.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button111.FlatAppearance.BorderColor = Color.White
        Me.Button111.FlatAppearance.BorderSize = 0
        Me.Button111.FlatAppearance.MouseDownBackColor = Color.Olive
        Me.Button111.FlatAppearance.MouseOverBackColor = Color.Olive
        Me.Button111.FlatStyle = FlatStyle.Flat
        Me.Button111.Font = New Font("Microsoft Sans Serif", 8.25!)
        Me.Button111.ForeColor = Color.White
        Me.Button111.Location = New System.Drawing.Point(9, 262)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(247, 32)
        Me.Button111.TabIndex = 387
        Me.Button111.Text = "Show Report"
        Me.Button111.UseVisualStyleBackColor = False
        '
        ' TaxClass
        '
        Me.TaxClass.BackColor = Color.FromArgb(0, 64, 64)
        Me.TaxClass.FlatAppearance.BorderColor = Color.Black
        Me.TaxClass.FlatAppearance.BorderSize = 0
        Me.TaxClass.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.TaxClass.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.TaxClass.FlatStyle = FlatStyle.Flat
        Me.TaxClass.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.TaxClass.ForeColor = Color.White
        Me.TaxClass.Location = New System.Drawing.Point(9, 186)
        Me.TaxClass.Name = "TaxClass"
        Me.TaxClass.Size = New System.Drawing.Size(75, 21)
        Me.TaxClass.TabIndex = 386
        Me.TaxClass.Text = "TaxClass"
        Me.TaxClass.TextAlign = ContentAlignment.MiddleLeft
        Me.TaxClass.UseVisualStyleBackColor = False
        '
        ' TaxClassCombo
        '
        Me.TaxClassCombo.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.TaxClassCombo.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.TaxClassCombo.DataSource = Me.TaxHeadTblBindingSource
        Me.TaxClassCombo.DisplayMember = "TaxSpecifcID"
        Me.TaxClassCombo.FormattingEnabled = True
        Me.TaxClassCombo.Location = New System.Drawing.Point(84, 186)
        Me.TaxClassCombo.Name = "TaxClassCombo"
        Me.TaxClassCombo.Size = New System.Drawing.Size(172, 21)
        Me.TaxClassCombo.TabIndex = 385
        '
        ' Button8
        '
        Me.Button8.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button8.FlatAppearance.BorderColor = Color.Black
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button8.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button8.FlatStyle = FlatStyle.Flat
        Me.Button8.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button8.ForeColor = Color.White
        Me.Button8.Location = New System.Drawing.Point(9, 161)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 21)
        Me.Button8.TabIndex = 384
        Me.Button8.Text = "Category"
        Me.Button8.TextAlign = ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        ' Button7
        '
        Me.Button7.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button7.FlatAppearance.BorderColor = Color.Black
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button7.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button7.FlatStyle = FlatStyle.Flat
        Me.Button7.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button7.ForeColor = Color.White
        Me.Button7.Location = New System.Drawing.Point(9, 136)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 21)
        Me.Button7.TabIndex = 383
        Me.Button7.Text = "Item Code"
        Me.Button7.TextAlign = ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        ' ComboBox2
        '
        Me.ComboBox2.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.ComboBox2.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.ComboBox2.DataSource = Me.ItemHeadTblBindingSource
        Me.ComboBox2.DisplayMember = "ItemCode"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(84, 136)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(172, 21)
        Me.ComboBox2.TabIndex = 382
        '
        ' CategoryCombo
        '
        Me.CategoryCombo.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.CategoryCombo.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.CategoryCombo.DataSource = Me.CategoryHeadBindingSource
        Me.CategoryCombo.DisplayMember = "CategoryName"
        Me.CategoryCombo.FormattingEnabled = True
        Me.CategoryCombo.Location = New System.Drawing.Point(84, 161)
        Me.CategoryCombo.Name = "CategoryCombo"
        Me.CategoryCombo.Size = New System.Drawing.Size(172, 21)
        Me.CategoryCombo.TabIndex = 381
        '
        ' Button6
        '
        Me.Button6.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button6.FlatAppearance.BorderColor = Color.Black
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button6.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button6.FlatStyle = FlatStyle.Flat
        Me.Button6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button6.ForeColor = Color.White
        Me.Button6.Location = New System.Drawing.Point(9, 83)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 21)
        Me.Button6.TabIndex = 380
        Me.Button6.Text = "User"
        Me.Button6.TextAlign = ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        ' Button11
        '
        Me.Button11.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button11.FlatAppearance.BorderColor = Color.Black
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button11.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button11.FlatStyle = FlatStyle.Flat
        Me.Button11.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button11.ForeColor = Color.White
        Me.Button11.Location = New System.Drawing.Point(9, 110)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 21)
        Me.Button11.TabIndex = 379
        Me.Button11.Text = "Status"
        Me.Button11.TextAlign = ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        ' Button13
        '
        Me.Button13.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button13.FlatAppearance.BorderColor = Color.Black
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button13.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button13.FlatStyle = FlatStyle.Flat
        Me.Button13.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button13.ForeColor = Color.White
        Me.Button13.Location = New System.Drawing.Point(9, 57)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 21)
        Me.Button13.TabIndex = 378
        Me.Button13.Text = "MOP"
        Me.Button13.TextAlign = ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        ' Button14
        '
        Me.Button14.BackColor = Color.FromArgb(0, 64, 64)
        Me.Button14.FlatAppearance.BorderColor = Color.Black
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 64, 64)
        Me.Button14.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 64, 64)
        Me.Button14.FlatStyle = FlatStyle.Flat
        Me.Button14.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, 0)
        Me.Button14.ForeColor = Color.White
        Me.Button14.Location = New System.Drawing.Point(9, 7)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 21)
        Me.Button14.TabIndex = 377
        Me.Button14.Text = "Party"
        Me.Button14.TextAlign = ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        ' PartyCmb
        '
        Me.PartyCmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.PartyCmb.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.PartyCmb.DataSource = Me.LedgerHeadTblBindingSource
        Me.PartyCmb.DisplayMember = "LedName"
        Me.PartyCmb.FormattingEnabled = True
        Me.PartyCmb.Location = New System.Drawing.Point(84, 7)
        Me.PartyCmb.Name = "PartyCmb"
        Me.PartyCmb.Size = New System.Drawing.Size(172, 21)
        Me.PartyCmb.TabIndex = 376
        '
        ' StatusCombo
        '
        Me.StatusCombo.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.StatusCombo.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.StatusCombo.FormattingEnabled = True
        Me.StatusCombo.Items.AddRange(New Object() {"Imported", "Non Imported", "Partially Imported"})
        Me.StatusCombo.Location = New System.Drawing.Point(84, 110)
        Me.StatusCombo.Name = "StatusCombo"
        Me.StatusCombo.Size = New System.Drawing.Size(172, 21)
        Me.StatusCombo.TabIndex = 375
        '
        ' ComboBox3
        '
        Me.ComboBox3.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.ComboBox3.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.ComboBox3.DataSource = Me.UserAcc2BindingSource
        Me.ComboBox3.DisplayMember = "UserName"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(84, 83)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(172, 21)
        Me.ComboBox3.TabIndex = 373
        '
        ' ComboBox5
        '
        Me.ComboBox5.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.ComboBox5.AutoCompleteSource = AutoCompleteSource.ListItems
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Cash", "Credit", "Bank", "Mixed"})
        Me.ComboBox5.Location = New System.Drawing.Point(84, 57)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(172, 21)
        Me.ComboBox5.TabIndex = 374
        '
        ' Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        ' CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        '
        ' ReportTittleTableAdapter
        '
        Me.ReportTittleTableAdapter.ClearBeforeFill = True
        '
        ' Panel5
        '
        Me.Panel5.BackColor = Color.White
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.Panel1)
        Me.Panel5.Dock = DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(273, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1113, 653)
        Me.Panel5.TabIndex = 394
        '
        ' Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.Controls.Add(Me.logopnl)
        Me.Panel8.Controls.Add(Me.ReportViewer1)
        Me.Panel8.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.Panel8.Dock = DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 56)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1113, 478)
        Me.Panel8.TabIndex = 394
        '
        ' logopnl
        '
        Me.logopnl.Dock = DockStyle.Fill
        Me.logopnl.Image = CType(resources.GetObject("logopnl.Image"), Image)
        Me.logopnl.Location = New System.Drawing.Point(0, 0)
        Me.logopnl.Name = "logopnl"
        Me.logopnl.Size = New System.Drawing.Size(1113, 478)
        Me.logopnl.SizeMode = PictureBoxSizeMode.CenterImage
        Me.logopnl.TabIndex = 396
        Me.logopnl.TabStop = False
        Me.logopnl.WaitOnLoad = True
        '
        ' Panel6
        '
        Me.Panel6.BackColor = Color.White
        Me.Panel6.Controls.Add(Me.Panel12)
        Me.Panel6.Controls.Add(Me.Panel3)
        Me.Panel6.Dock = DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(0, 534)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1113, 119)
        Me.Panel6.TabIndex = 393
        Me.Panel6.Visible = False
        '
        ' Panel12
        '
        Me.Panel12.Controls.Add(Me.Label10)
        Me.Panel12.Controls.Add(Me.qtytxt)
        Me.Panel12.Controls.Add(Me.Label12)
        Me.Panel12.Controls.Add(Me.totalgst)
        Me.Panel12.Controls.Add(Me.Label14)
        Me.Panel12.Controls.Add(Me.Label15)
        Me.Panel12.Controls.Add(Me.Label16)
        Me.Panel12.Controls.Add(Me.Label17)
        Me.Panel12.Controls.Add(Me.cesstxt)
        Me.Panel12.Controls.Add(Me.sgst)
        Me.Panel12.Controls.Add(Me.igsttxt)
        Me.Panel12.Controls.Add(Me.cgst)
        Me.Panel12.Controls.Add(Me.Label4)
        Me.Panel12.Controls.Add(Me.netamt)
        Me.Panel12.Controls.Add(Me.Label2)
        Me.Panel12.Controls.Add(Me.taxtxt)
        Me.Panel12.Controls.Add(Me.Label9)
        Me.Panel12.Controls.Add(Me.Label8)
        Me.Panel12.Controls.Add(Me.Label7)
        Me.Panel12.Controls.Add(Me.Label6)
        Me.Panel12.Controls.Add(Me.nontaxabletxt)
        Me.Panel12.Controls.Add(Me.grandtotaltxt)
        Me.Panel12.Controls.Add(Me.taxabletxt)
        Me.Panel12.Controls.Add(Me.discoundtxt)
        Me.Panel12.Dock = DockStyle.Right
        Me.Panel12.Location = New System.Drawing.Point(139, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(484, 119)
        Me.Panel12.TabIndex = 393
        '
        ' Label10
        '
        Me.Label10.BackColor = Color.Gainsboro
        Me.Label10.Location = New System.Drawing.Point(10, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 16)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "Qty"
        '
        ' qtytxt
        '
        Me.qtytxt.BackColor = Color.Gainsboro
        Me.qtytxt.Location = New System.Drawing.Point(108, 94)
        Me.qtytxt.Name = "qtytxt"
        Me.qtytxt.Size = New System.Drawing.Size(129, 16)
        Me.qtytxt.TabIndex = 37
        Me.qtytxt.Text = "0.00"
        Me.qtytxt.TextAlign = ContentAlignment.MiddleRight
        '
        ' Label12
        '
        Me.Label12.BackColor = Color.Gainsboro
        Me.Label12.Location = New System.Drawing.Point(10, 77)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(98, 16)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Total GST"
        '
        ' totalgst
        '
        Me.totalgst.BackColor = Color.Gainsboro
        Me.totalgst.Location = New System.Drawing.Point(108, 77)
        Me.totalgst.Name = "totalgst"
        Me.totalgst.Size = New System.Drawing.Size(129, 16)
        Me.totalgst.TabIndex = 28
        Me.totalgst.Text = "0.00"
        Me.totalgst.TextAlign = ContentAlignment.MiddleRight
        '
        ' Label14
        '
        Me.Label14.BackColor = Color.Gainsboro
        Me.Label14.Location = New System.Drawing.Point(10, 60)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 16)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "CESS"
        '
        ' Label15
        '
        Me.Label15.BackColor = Color.Gainsboro
        Me.Label15.Location = New System.Drawing.Point(10, 43)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 16)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "IGST"
        '
        ' Label16
        '
        Me.Label16.BackColor = Color.Gainsboro
        Me.Label16.Location = New System.Drawing.Point(10, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(98, 16)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "CGST"
        '
        ' Label17
        '
        Me.Label17.BackColor = Color.Gainsboro
        Me.Label17.Location = New System.Drawing.Point(10, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(98, 16)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "SGST"
        '
        ' cesstxt
        '
        Me.cesstxt.BackColor = Color.Gainsboro
        Me.cesstxt.Location = New System.Drawing.Point(108, 60)
        Me.cesstxt.Name = "cesstxt"
        Me.cesstxt.Size = New System.Drawing.Size(129, 16)
        Me.cesstxt.TabIndex = 23
        Me.cesstxt.Text = "0.00"
        Me.cesstxt.TextAlign = ContentAlignment.MiddleRight
        '
        ' sgst
        '
        Me.sgst.BackColor = Color.Gainsboro
        Me.sgst.Location = New System.Drawing.Point(108, 9)
        Me.sgst.Name = "sgst"
        Me.sgst.Size = New System.Drawing.Size(129, 16)
        Me.sgst.TabIndex = 22
        Me.sgst.Text = "0.00"
        Me.sgst.TextAlign = ContentAlignment.MiddleRight
        '
        ' igsttxt
        '
        Me.igsttxt.BackColor = Color.Gainsboro
        Me.igsttxt.Location = New System.Drawing.Point(108, 43)
        Me.igsttxt.Name = "igsttxt"
        Me.igsttxt.Size = New System.Drawing.Size(129, 16)
        Me.igsttxt.TabIndex = 21
        Me.igsttxt.Text = "0.00"
        Me.igsttxt.TextAlign = ContentAlignment.MiddleRight
        '
        ' cgst
        '
        Me.cgst.BackColor = Color.Gainsboro
        Me.cgst.Location = New System.Drawing.Point(108, 26)
        Me.cgst.Name = "cgst"
        Me.cgst.Size = New System.Drawing.Size(129, 16)
        Me.cgst.TabIndex = 20
        Me.cgst.Text = "0.00"
        Me.cgst.TextAlign = ContentAlignment.MiddleRight
        '
        ' Label4
        '
        Me.Label4.BackColor = Color.Gainsboro
        Me.Label4.Location = New System.Drawing.Point(243, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 16)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Net Amount"
        '
        ' netamt
        '
        Me.netamt.BackColor = Color.Gainsboro
        Me.netamt.Location = New System.Drawing.Point(341, 94)
        Me.netamt.Name = "netamt"
        Me.netamt.Size = New System.Drawing.Size(129, 16)
        Me.netamt.TabIndex = 18
        Me.netamt.Text = "0.00"
        Me.netamt.TextAlign = ContentAlignment.MiddleRight
        '
        ' Label2
        '
        Me.Label2.BackColor = Color.Gainsboro
        Me.Label2.Location = New System.Drawing.Point(243, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 16)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "TAX"
        '
        ' taxtxt
        '
        Me.taxtxt.BackColor = Color.Gainsboro
        Me.taxtxt.Location = New System.Drawing.Point(341, 77)
        Me.taxtxt.Name = "taxtxt"
        Me.taxtxt.Size = New System.Drawing.Size(129, 16)
        Me.taxtxt.TabIndex = 16
        Me.taxtxt.Text = "0.00"
        Me.taxtxt.TextAlign = ContentAlignment.MiddleRight
        '
        ' Label9
        '
        Me.Label9.BackColor = Color.Gainsboro
        Me.Label9.Location = New System.Drawing.Point(243, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 16)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Non Taxable Value"
        '
        ' Label8
        '
        Me.Label8.BackColor = Color.Gainsboro
        Me.Label8.Location = New System.Drawing.Point(243, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Taxable Value"
        '
        ' Label7
        '
        Me.Label7.BackColor = Color.Gainsboro
        Me.Label7.Location = New System.Drawing.Point(243, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 16)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Discount"
        '
        ' Label6
        '
        Me.Label6.BackColor = Color.Gainsboro
        Me.Label6.Location = New System.Drawing.Point(243, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Grand Total"
        '
        ' nontaxabletxt
        '
        Me.nontaxabletxt.BackColor = Color.Gainsboro
        Me.nontaxabletxt.Location = New System.Drawing.Point(341, 60)
        Me.nontaxabletxt.Name = "nontaxabletxt"
        Me.nontaxabletxt.Size = New System.Drawing.Size(129, 16)
        Me.nontaxabletxt.TabIndex = 11
        Me.nontaxabletxt.Text = "0.00"
        Me.nontaxabletxt.TextAlign = ContentAlignment.MiddleRight
        '
        ' grandtotaltxt
        '
        Me.grandtotaltxt.BackColor = Color.Gainsboro
        Me.grandtotaltxt.Location = New System.Drawing.Point(341, 9)
        Me.grandtotaltxt.Name = "grandtotaltxt"
        Me.grandtotaltxt.Size = New System.Drawing.Size(129, 16)
        Me.grandtotaltxt.TabIndex = 10
        Me.grandtotaltxt.Text = "0.00"
        Me.grandtotaltxt.TextAlign = ContentAlignment.MiddleRight
        '
        ' taxabletxt
        '
        Me.taxabletxt.BackColor = Color.Gainsboro
        Me.taxabletxt.Location = New System.Drawing.Point(341, 43)
        Me.taxabletxt.Name = "taxabletxt"
        Me.taxabletxt.Size = New System.Drawing.Size(129, 16)
        Me.taxabletxt.TabIndex = 9
        Me.taxabletxt.Text = "0.00"
        Me.taxabletxt.TextAlign = ContentAlignment.MiddleRight
        '
        ' discoundtxt
        '
        Me.discoundtxt.BackColor = Color.Gainsboro
        Me.discoundtxt.Location = New System.Drawing.Point(341, 26)
        Me.discoundtxt.Name = "discoundtxt"
        Me.discoundtxt.Size = New System.Drawing.Size(129, 16)
        Me.discoundtxt.TabIndex = 8
        Me.discoundtxt.Text = "0.00"
        Me.discoundtxt.TextAlign = ContentAlignment.MiddleRight
        '
        ' Panel3
        '
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.pttempsettlink)
        Me.Panel3.Controls.Add(Me.Button53)
        Me.Panel3.Controls.Add(Me.pvtemplatepreviewbtn)
        Me.Panel3.Controls.Add(Me.pvtemplatescmb)
        Me.Panel3.Dock = DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(623, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(490, 119)
        Me.Panel3.TabIndex = 391
        Me.Panel3.Visible = False
        '
        ' Label1
        '
        Me.Label1.BackColor = Color.Red
        Me.Label1.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, 0)
        Me.Label1.ForeColor = Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(14, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 21)
        Me.Label1.TabIndex = 394
        Me.Label1.Text = "Select A Template  >>"
        Me.Label1.TextAlign = ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        ' ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New ToolStripItem() {Me.ReDesignTemplateToolStripMenuItem, Me.ImportNewTemplatesFromStoreToolStripMenuItem, Me.ImportTemplatesFromFileToolStripMenuItem, Me.CopyTemplateToolStripMenuItem, Me.DeleteTemplateToolStripMenuItem, Me.RefreshTemplateToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(255, 136)
        '
        ' ReDesignTemplateToolStripMenuItem
        '
        Me.ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem"
        Me.ReDesignTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.ReDesignTemplateToolStripMenuItem.Text = "Re-Design Template"
        '
        ' ImportNewTemplatesFromStoreToolStripMenuItem
        '
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Name = "ImportNewTemplatesFromStoreToolStripMenuItem"
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Text = "Import New Templates From Store"
        '
        ' ImportTemplatesFromFileToolStripMenuItem
        '
        Me.ImportTemplatesFromFileToolStripMenuItem.Name = "ImportTemplatesFromFileToolStripMenuItem"
        Me.ImportTemplatesFromFileToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.ImportTemplatesFromFileToolStripMenuItem.Text = "Import Templates From File"
        '
        ' CopyTemplateToolStripMenuItem
        '
        Me.CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem"
        Me.CopyTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.CopyTemplateToolStripMenuItem.Text = "Copy Template"
        '
        ' DeleteTemplateToolStripMenuItem
        '
        Me.DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem"
        Me.DeleteTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.DeleteTemplateToolStripMenuItem.Text = "Delete Template"
        '
        ' RefreshTemplateToolStripMenuItem
        '
        Me.RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem"
        Me.RefreshTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.RefreshTemplateToolStripMenuItem.Text = "Refresh Template"
        '
        ' FillByMVoucherNameDateRangeToolStrip
        '
        Me.FillByMVoucherNameDateRangeToolStrip.Items.AddRange(New ToolStripItem() {Me.MVoucherNameToolStripLabel, Me.MVoucherNameToolStripTextBox, Me.MDateToolStripLabel1, Me.MDateToolStripTextBox1, Me.MDate2ToolStripLabel1, Me.MDate2ToolStripTextBox1, Me.FillByMVoucherNameDateRangeToolStripButton})
        Me.FillByMVoucherNameDateRangeToolStrip.Location = New System.Drawing.Point(273, 0)
        Me.FillByMVoucherNameDateRangeToolStrip.Name = "FillByMVoucherNameDateRangeToolStrip"
        Me.FillByMVoucherNameDateRangeToolStrip.Size = New System.Drawing.Size(1025, 25)
        Me.FillByMVoucherNameDateRangeToolStrip.TabIndex = 396
        Me.FillByMVoucherNameDateRangeToolStrip.Text = "FillByMVoucherNameDateRangeToolStrip"
        Me.FillByMVoucherNameDateRangeToolStrip.Visible = False
        '
        ' MVoucherNameToolStripLabel
        '
        Me.MVoucherNameToolStripLabel.Name = "MVoucherNameToolStripLabel"
        Me.MVoucherNameToolStripLabel.Size = New System.Drawing.Size(96, 22)
        Me.MVoucherNameToolStripLabel.Text = "MVoucherName:"
        '
        ' MVoucherNameToolStripTextBox
        '
        Me.MVoucherNameToolStripTextBox.Font = New Font("Segoe UI", 9.0!)
        Me.MVoucherNameToolStripTextBox.Name = "MVoucherNameToolStripTextBox"
        Me.MVoucherNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        ' MDateToolStripLabel1
        '
        Me.MDateToolStripLabel1.Name = "MDateToolStripLabel1"
        Me.MDateToolStripLabel1.Size = New System.Drawing.Size(45, 22)
        Me.MDateToolStripLabel1.Text = "MDate:"
        '
        ' MDateToolStripTextBox1
        '
        Me.MDateToolStripTextBox1.Font = New Font("Segoe UI", 9.0!)
        Me.MDateToolStripTextBox1.Name = "MDateToolStripTextBox1"
        Me.MDateToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        ' MDate2ToolStripLabel1
        '
        Me.MDate2ToolStripLabel1.Name = "MDate2ToolStripLabel1"
        Me.MDate2ToolStripLabel1.Size = New System.Drawing.Size(51, 22)
        Me.MDate2ToolStripLabel1.Text = "MDate2:"
        '
        ' MDate2ToolStripTextBox1
        '
        Me.MDate2ToolStripTextBox1.Font = New Font("Segoe UI", 9.0!)
        Me.MDate2ToolStripTextBox1.Name = "MDate2ToolStripTextBox1"
        Me.MDate2ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        ' FillByMVoucherNameDateRangeToolStripButton
        '
        Me.FillByMVoucherNameDateRangeToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Text
        Me.FillByMVoucherNameDateRangeToolStripButton.Name = "FillByMVoucherNameDateRangeToolStripButton"
        Me.FillByMVoucherNameDateRangeToolStripButton.Size = New System.Drawing.Size(182, 22)
        Me.FillByMVoucherNameDateRangeToolStripButton.Text = "FillByMVoucherNameDateRange"
        '
        ' LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        ' UserAcc2TableAdapter
        '
        Me.UserAcc2TableAdapter.ClearBeforeFill = True
        '
        ' ItemHeadTblTableAdapter
        '
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
        '
        ' CategoryHeadTableAdapter
        '
        Me.CategoryHeadTableAdapter.ClearBeforeFill = True
        '
        ' ManufacturerTblTableAdapter
        '
        Me.ManufacturerTblTableAdapter.ClearBeforeFill = True
        '
        ' TaxHeadTblTableAdapter
        '
        Me.TaxHeadTblTableAdapter.ClearBeforeFill = True
        '
        ' Timer2
        '
        Me.Timer2.Interval = 1000
        '
        ' SectionsTBLTableAdapter
        '
        Me.SectionsTBLTableAdapter.ClearBeforeFill = True
        '
        ' CLTraItmRptTableAdapter
        '
        Me.CLTraItmRptTableAdapter.ClearBeforeFill = True
        '
        ' SummarizeMenu
        '
        Me.SummarizeMenu.Items.AddRange(New ToolStripItem() {Me.ByDateSummarizedToolStripMenuItem, Me.ByItemSummarizedToolStripMenuItem, Me.ByCategoryToolStripMenuItem, Me.ByManufacturerSummarizedToolStripMenuItem, Me.ByEmployeeSummarizedToolStripMenuItem, Me.ByUserSummarizedToolStripMenuItem, Me.ByTaxClassSummarizedToolStripMenuItem, Me.BySectionSummarizedToolStripMenuItem, Me.ByPartySummarizedToolStripMenuItem, Me.ByRackSummarizedToolStripMenuItem})
        Me.SummarizeMenu.Name = "SummarizeMenu"
        Me.SummarizeMenu.Size = New System.Drawing.Size(240, 246)
        '
        ' ByItemSummarizedToolStripMenuItem
        '
        Me.ByItemSummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByItemSummarizedToolStripMenuItem.Image"), Image)
        Me.ByItemSummarizedToolStripMenuItem.Name = "ByItemSummarizedToolStripMenuItem"
        Me.ByItemSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByItemSummarizedToolStripMenuItem.Text = "By Item (Summarized)"
        '
        ' ByCategoryToolStripMenuItem
        '
        Me.ByCategoryToolStripMenuItem.Image = CType(resources.GetObject("ByCategoryToolStripMenuItem.Image"), Image)
        Me.ByCategoryToolStripMenuItem.Name = "ByCategoryToolStripMenuItem"
        Me.ByCategoryToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByCategoryToolStripMenuItem.Text = "By Category (Summarized)"
        '
        ' ByManufacturerSummarizedToolStripMenuItem
        '
        Me.ByManufacturerSummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByManufacturerSummarizedToolStripMenuItem.Image"), Image)
        Me.ByManufacturerSummarizedToolStripMenuItem.Name = "ByManufacturerSummarizedToolStripMenuItem"
        Me.ByManufacturerSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByManufacturerSummarizedToolStripMenuItem.Text = "By Manufacturer (Summarized)"
        '
        ' ByEmployeeSummarizedToolStripMenuItem
        '
        Me.ByEmployeeSummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByEmployeeSummarizedToolStripMenuItem.Image"), Image)
        Me.ByEmployeeSummarizedToolStripMenuItem.Name = "ByEmployeeSummarizedToolStripMenuItem"
        Me.ByEmployeeSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByEmployeeSummarizedToolStripMenuItem.Text = "By Employee (Summarized)"
        '
        ' ByUserSummarizedToolStripMenuItem
        '
        Me.ByUserSummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByUserSummarizedToolStripMenuItem.Image"), Image)
        Me.ByUserSummarizedToolStripMenuItem.Name = "ByUserSummarizedToolStripMenuItem"
        Me.ByUserSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByUserSummarizedToolStripMenuItem.Text = "By User (Summarized)"
        '
        ' ByTaxClassSummarizedToolStripMenuItem
        '
        Me.ByTaxClassSummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByTaxClassSummarizedToolStripMenuItem.Image"), Image)
        Me.ByTaxClassSummarizedToolStripMenuItem.Name = "ByTaxClassSummarizedToolStripMenuItem"
        Me.ByTaxClassSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByTaxClassSummarizedToolStripMenuItem.Text = "By Tax Class (Summarized)"
        '
        ' BySectionSummarizedToolStripMenuItem
        '
        Me.BySectionSummarizedToolStripMenuItem.Image = CType(resources.GetObject("BySectionSummarizedToolStripMenuItem.Image"), Image)
        Me.BySectionSummarizedToolStripMenuItem.Name = "BySectionSummarizedToolStripMenuItem"
        Me.BySectionSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.BySectionSummarizedToolStripMenuItem.Text = "By Section (Summarized)"
        '
        ' ByPartySummarizedToolStripMenuItem
        '
        Me.ByPartySummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByPartySummarizedToolStripMenuItem.Image"), Image)
        Me.ByPartySummarizedToolStripMenuItem.Name = "ByPartySummarizedToolStripMenuItem"
        Me.ByPartySummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByPartySummarizedToolStripMenuItem.Text = "By Party (Summarized)"
        '
        ' ByRackSummarizedToolStripMenuItem
        '
        Me.ByRackSummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByRackSummarizedToolStripMenuItem.Image"), Image)
        Me.ByRackSummarizedToolStripMenuItem.Name = "ByRackSummarizedToolStripMenuItem"
        Me.ByRackSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByRackSummarizedToolStripMenuItem.Text = "By Rack (Summarized)"
        '
        ' ByDateSummarizedToolStripMenuItem
        '
        Me.ByDateSummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByDateSummarizedToolStripMenuItem.Image"), Image)
        Me.ByDateSummarizedToolStripMenuItem.Name = "ByDateSummarizedToolStripMenuItem"
        Me.ByDateSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByDateSummarizedToolStripMenuItem.Text = "By Date (Summarized)"
        '
        ' ItemWiseTransactionReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.BackColor = Color.White
        Me.ClientSize = New System.Drawing.Size(1386, 653)
        Me.Controls.Add(Me.FillByMVoucherNameDateRangeToolStrip)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.FillByDateRangeToolStrip)
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Me.Name = "ItemWiseTransactionReport"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "ItemWiseTransactionReport"
        Me.WindowState = FormWindowState.Maximized
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByDateRangeToolStrip.ResumeLayout(False)
        Me.FillByDateRangeToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.CLTraItmRptDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLTraItmRptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.TaxHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ManufacturerTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.logopnl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.FillByMVoucherNameDateRangeToolStrip.ResumeLayout(False)
        Me.FillByMVoucherNameDateRangeToolStrip.PerformLayout()
        Me.SummarizeMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
