Namespace Global.DordaFen
Partial Class RebateAnalysisReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim LedMobNoLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RebateAnalysisReport))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.TransactionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSection = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCountryOfOrigin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSgstPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSgstAmtTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCgstPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCgstAmtTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MIGstPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MIgstAmtTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCessPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCessAmtTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MProfitPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNonTaxableValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MFreeQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MFreeAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MStockInHand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRebatePer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MRebateAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTotalAfterDisc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillByDateRangeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByDateRangeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.pvrptgenat = New System.Windows.Forms.Label()
        Me.pvdatebetween = New System.Windows.Forms.Label()
        Me.pttempsettlink = New System.Windows.Forms.LinkLabel()
        Me.pvtemplatepreviewbtn = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.pvtemplatescmb = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.OldDt = New System.Windows.Forms.DateTimePicker()
        Me.ColumnsBtn = New System.Windows.Forms.Button()
        Me.StockBtn = New System.Windows.Forms.Button()
        Me.CLTraItmRptDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iProfitPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iNonTaxableAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iFreeQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iFreeAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iStockInHand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraItmRptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewTxt = New System.Windows.Forms.TextBox()
        Me.reportgeneratedtime = New System.Windows.Forms.DateTimePicker()
        Me.generatedatpicker = New System.Windows.Forms.DateTimePicker()
        Me.ReportTittleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToExcel = New System.Windows.Forms.Button()
        Me.SummarizeBtn = New System.Windows.Forms.Button()
        Me.ColumnBtn = New System.Windows.Forms.Button()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedShelfRent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.allbranchcheck = New System.Windows.Forms.CheckBox()
        Me.VoucherCmb = New System.Windows.Forms.ComboBox()
        Me.ConditionCmb = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.pvtittle = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.ReportTittleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.logopnl = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RebateTotal = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.taxtxt = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nontaxabletxt = New System.Windows.Forms.Label()
        Me.grandtotaltxt = New System.Windows.Forms.Label()
        Me.taxabletxt = New System.Windows.Forms.Label()
        Me.discoundtxt = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LedMobNoTextBox = New System.Windows.Forms.TextBox()
        Me.send = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReDesignTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportNewTemplatesFromStoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportTemplatesFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FillByMVoucherNameDateRangeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MVoucherNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MVoucherNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MDateToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MDateToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MDate2ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MDate2ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMVoucherNameDateRangeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.CLTraItmRptTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SummarizeMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ByItemSummarizedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByCategoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByManufacturerSummarizedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByEmployeeSummarizedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByUserSummarizedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByTaxClassSummarizedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BySectionSummarizedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByPartySummarizedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByRackSummarizedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        LedMobNoLabel = New System.Windows.Forms.Label()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel15.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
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
        'LedMobNoLabel
        '
        LedMobNoLabel.AutoSize = True
        LedMobNoLabel.Location = New System.Drawing.Point(118, 12)
        LedMobNoLabel.Name = "LedMobNoLabel"
        LedMobNoLabel.Size = New System.Drawing.Size(148, 13)
        LedMobNoLabel.TabIndex = 395
        LedMobNoLabel.Text = "WhatsApp (Eg 97300000000)"
        '
        'CompanyTBLBindingSource
        '
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportTittleBindingSource
        '
        Me.ReportTittleBindingSource.DataMember = "ReportTittle"
        Me.ReportTittleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(181, 82)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(53, 20)
        Me.Button10.TabIndex = 379
        Me.Button10.Text = "To"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(9, 82)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(53, 20)
        Me.Button9.TabIndex = 378
        Me.Button9.Text = "From"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(233, 82)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(106, 20)
        Me.DateTimePicker2.TabIndex = 377
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(61, 82)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(104, 20)
        Me.DateTimePicker1.TabIndex = 376
        '
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'VoucherSettingTBLTableAdapter
        '
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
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
        Me.TableAdapterManager.PandLAccountTableAdapter = Nothing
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
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Me.VoucherSettingTBLTableAdapter
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'TransactionsTBLDataGridView
        '
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TransactionsTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionsTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.TransactionsTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.MSection, Me.MCountryOfOrigin, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.MSgstPer, Me.MSgstAmtTotal, Me.MCgstPer, Me.MCgstAmtTotal, Me.MIGstPer, Me.MIgstAmtTotal, Me.MCessPer, Me.MCessAmtTotal, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.MProfitPer, Me.MNonTaxableValue, Me.MFreeQty, Me.MFreeAmt, Me.MStockInHand, Me.MRebatePer, Me.MRebateAmt, Me.MTotalAfterDisc})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle70.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle70.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle70.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle70.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle70.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle70
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(68, 63)
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.ReadOnly = True
        Me.TransactionsTBLDataGridView.RowHeadersVisible = False
        Me.TransactionsTBLDataGridView.RowTemplate.Height = 26
        Me.TransactionsTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(198, 161)
        Me.TransactionsTBLDataGridView.TabIndex = 390
        Me.TransactionsTBLDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "MDate"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        Me.DataGridViewTextBoxColumn51.Width = 80
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "MBranch"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Width = 80
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "MVoucherName"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Width = 80
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "MVoucherType"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Voucher Type"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Visible = False
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "MInvNo"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Inv No."
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Width = 80
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "MTaxNo"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Tax No"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Visible = False
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "MReference"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Visible = False
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "MPriceList"
        Me.DataGridViewTextBoxColumn53.HeaderText = "PriceList"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Visible = False
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "MEmployee"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Employee"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Visible = False
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "MMop"
        Me.DataGridViewTextBoxColumn55.HeaderText = "MOP"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Visible = False
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "MUser"
        Me.DataGridViewTextBoxColumn56.HeaderText = "User"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Visible = False
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "MItemNameOthLang"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Item Oth Lang"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        Me.DataGridViewTextBoxColumn60.Visible = False
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        Me.DataGridViewTextBoxColumn61.Visible = False
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "MBarcode"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Barcode"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "MModeOfItem"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Mode Of Item"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        Me.DataGridViewTextBoxColumn63.Visible = False
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.Width = 60
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "MCategory"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        Me.DataGridViewTextBoxColumn65.Visible = False
        Me.DataGridViewTextBoxColumn65.Width = 80
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "MManufacturer"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        Me.DataGridViewTextBoxColumn66.Visible = False
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "MRack"
        Me.DataGridViewTextBoxColumn67.HeaderText = "Rack"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        Me.DataGridViewTextBoxColumn67.Visible = False
        '
        'MSection
        '
        Me.MSection.DataPropertyName = "MSection"
        Me.MSection.HeaderText = "Section"
        Me.MSection.Name = "MSection"
        Me.MSection.ReadOnly = True
        Me.MSection.Visible = False
        '
        'MCountryOfOrigin
        '
        Me.MCountryOfOrigin.DataPropertyName = "MCountryOfOrigin"
        Me.MCountryOfOrigin.HeaderText = "CountryOfOrigin"
        Me.MCountryOfOrigin.Name = "MCountryOfOrigin"
        Me.MCountryOfOrigin.ReadOnly = True
        Me.MCountryOfOrigin.Visible = False
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "MBatchCode"
        Me.DataGridViewTextBoxColumn68.HeaderText = "Batch Code"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        Me.DataGridViewTextBoxColumn68.Width = 60
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "MBatchExpiry"
        Me.DataGridViewTextBoxColumn69.HeaderText = "Expiry Date"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        Me.DataGridViewTextBoxColumn69.Width = 80
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "MTaxClass"
        Me.DataGridViewTextBoxColumn70.HeaderText = "Tax Class"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        Me.DataGridViewTextBoxColumn70.Visible = False
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "MTaxPer"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn71.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn71.HeaderText = "Tax %"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        Me.DataGridViewTextBoxColumn71.Width = 60
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "MQty"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "N2"
        Me.DataGridViewTextBoxColumn72.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn72.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        Me.DataGridViewTextBoxColumn72.Width = 70
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "MRate"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N3"
        Me.DataGridViewTextBoxColumn75.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn75.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        Me.DataGridViewTextBoxColumn75.Width = 80
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "MDiscountPercPerItem"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N3"
        Me.DataGridViewTextBoxColumn76.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn76.HeaderText = "Discount % Per Item"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        Me.DataGridViewTextBoxColumn76.Visible = False
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "MDiscAmtPerItem"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N3"
        Me.DataGridViewTextBoxColumn77.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn77.HeaderText = "Discount Amt Per Item"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.ReadOnly = True
        Me.DataGridViewTextBoxColumn77.Visible = False
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "MTaxableRatePerItem"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N3"
        Me.DataGridViewTextBoxColumn78.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn78.HeaderText = "Taxable Rate Per Item"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        Me.DataGridViewTextBoxColumn78.Visible = False
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "MTaxRatePerItem"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N3"
        Me.DataGridViewTextBoxColumn79.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn79.HeaderText = "Tax Rate Per Item"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        Me.DataGridViewTextBoxColumn79.Visible = False
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "MTaxableRateWithTax"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N3"
        Me.DataGridViewTextBoxColumn80.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn80.HeaderText = "Taxable Rate With Tax"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        Me.DataGridViewTextBoxColumn80.Visible = False
        '
        'MSgstPer
        '
        Me.MSgstPer.DataPropertyName = "MSgstPer"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N3"
        Me.MSgstPer.DefaultCellStyle = DataGridViewCellStyle9
        Me.MSgstPer.HeaderText = "S GST %"
        Me.MSgstPer.Name = "MSgstPer"
        Me.MSgstPer.ReadOnly = True
        Me.MSgstPer.Visible = False
        '
        'MSgstAmtTotal
        '
        Me.MSgstAmtTotal.DataPropertyName = "MSgstAmtTotal"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N3"
        Me.MSgstAmtTotal.DefaultCellStyle = DataGridViewCellStyle10
        Me.MSgstAmtTotal.HeaderText = "S GST Amt"
        Me.MSgstAmtTotal.Name = "MSgstAmtTotal"
        Me.MSgstAmtTotal.ReadOnly = True
        Me.MSgstAmtTotal.Visible = False
        '
        'MCgstPer
        '
        Me.MCgstPer.DataPropertyName = "MCgstPer"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N3"
        Me.MCgstPer.DefaultCellStyle = DataGridViewCellStyle11
        Me.MCgstPer.HeaderText = "C GST %"
        Me.MCgstPer.Name = "MCgstPer"
        Me.MCgstPer.ReadOnly = True
        Me.MCgstPer.Visible = False
        '
        'MCgstAmtTotal
        '
        Me.MCgstAmtTotal.DataPropertyName = "MCgstAmtTotal"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N3"
        Me.MCgstAmtTotal.DefaultCellStyle = DataGridViewCellStyle12
        Me.MCgstAmtTotal.HeaderText = "C GST Amt"
        Me.MCgstAmtTotal.Name = "MCgstAmtTotal"
        Me.MCgstAmtTotal.ReadOnly = True
        Me.MCgstAmtTotal.Visible = False
        '
        'MIGstPer
        '
        Me.MIGstPer.DataPropertyName = "MIGstPer"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N3"
        Me.MIGstPer.DefaultCellStyle = DataGridViewCellStyle13
        Me.MIGstPer.HeaderText = "I  GST %"
        Me.MIGstPer.Name = "MIGstPer"
        Me.MIGstPer.ReadOnly = True
        Me.MIGstPer.Visible = False
        '
        'MIgstAmtTotal
        '
        Me.MIgstAmtTotal.DataPropertyName = "MIgstAmtTotal"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N3"
        Me.MIgstAmtTotal.DefaultCellStyle = DataGridViewCellStyle14
        Me.MIgstAmtTotal.HeaderText = "I GST Amt"
        Me.MIgstAmtTotal.Name = "MIgstAmtTotal"
        Me.MIgstAmtTotal.ReadOnly = True
        Me.MIgstAmtTotal.Visible = False
        '
        'MCessPer
        '
        Me.MCessPer.DataPropertyName = "MCessPer"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N3"
        Me.MCessPer.DefaultCellStyle = DataGridViewCellStyle15
        Me.MCessPer.HeaderText = "Cess %"
        Me.MCessPer.Name = "MCessPer"
        Me.MCessPer.ReadOnly = True
        Me.MCessPer.Visible = False
        '
        'MCessAmtTotal
        '
        Me.MCessAmtTotal.DataPropertyName = "MCessAmtTotal"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N3"
        Me.MCessAmtTotal.DefaultCellStyle = DataGridViewCellStyle16
        Me.MCessAmtTotal.HeaderText = "Cess Amt"
        Me.MCessAmtTotal.Name = "MCessAmtTotal"
        Me.MCessAmtTotal.ReadOnly = True
        Me.MCessAmtTotal.Visible = False
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "MGrandTotal"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N3"
        Me.DataGridViewTextBoxColumn89.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn89.HeaderText = "Grand Total"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.ReadOnly = True
        Me.DataGridViewTextBoxColumn89.Width = 80
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "MDiscountTotal"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N3"
        Me.DataGridViewTextBoxColumn90.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn90.HeaderText = "Discount Total"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.ReadOnly = True
        Me.DataGridViewTextBoxColumn90.Width = 80
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "MTaxableTotal"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N3"
        Me.DataGridViewTextBoxColumn91.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn91.HeaderText = "Taxable Total"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.ReadOnly = True
        Me.DataGridViewTextBoxColumn91.Width = 80
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "MTaxTotal"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N3"
        Me.DataGridViewTextBoxColumn92.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn92.HeaderText = "Tax Total"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.ReadOnly = True
        Me.DataGridViewTextBoxColumn92.Width = 80
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "MNetTotal"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N3"
        Me.DataGridViewTextBoxColumn93.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn93.HeaderText = "Net Total"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.ReadOnly = True
        Me.DataGridViewTextBoxColumn93.Width = 80
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "MLineDescription"
        Me.DataGridViewTextBoxColumn100.HeaderText = "Line Description"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.ReadOnly = True
        Me.DataGridViewTextBoxColumn100.Visible = False
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "MProcessStatus"
        Me.DataGridViewTextBoxColumn107.HeaderText = "Importing Status"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.ReadOnly = True
        Me.DataGridViewTextBoxColumn107.Visible = False
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "MCostRate"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N3"
        Me.DataGridViewTextBoxColumn94.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn94.HeaderText = "Cost Rate"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.ReadOnly = True
        Me.DataGridViewTextBoxColumn94.Visible = False
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "MProfitPerQty"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N3"
        Me.DataGridViewTextBoxColumn98.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn98.HeaderText = "Profit Per Qty"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.ReadOnly = True
        Me.DataGridViewTextBoxColumn98.Visible = False
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "MProfitTotal"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N3"
        Me.DataGridViewTextBoxColumn99.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn99.HeaderText = "Profit Total"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.ReadOnly = True
        Me.DataGridViewTextBoxColumn99.Visible = False
        '
        'MProfitPer
        '
        Me.MProfitPer.DataPropertyName = "MProfitPer"
        Me.MProfitPer.HeaderText = "Profit %"
        Me.MProfitPer.Name = "MProfitPer"
        Me.MProfitPer.ReadOnly = True
        Me.MProfitPer.Visible = False
        '
        'MNonTaxableValue
        '
        Me.MNonTaxableValue.DataPropertyName = "MNonTaxableValue"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N3"
        Me.MNonTaxableValue.DefaultCellStyle = DataGridViewCellStyle25
        Me.MNonTaxableValue.HeaderText = "NonTaxableValue"
        Me.MNonTaxableValue.Name = "MNonTaxableValue"
        Me.MNonTaxableValue.ReadOnly = True
        Me.MNonTaxableValue.Visible = False
        '
        'MFreeQty
        '
        Me.MFreeQty.DataPropertyName = "MFreeQty"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "n2"
        Me.MFreeQty.DefaultCellStyle = DataGridViewCellStyle26
        Me.MFreeQty.HeaderText = "FreeQty"
        Me.MFreeQty.Name = "MFreeQty"
        Me.MFreeQty.ReadOnly = True
        Me.MFreeQty.Visible = False
        '
        'MFreeAmt
        '
        Me.MFreeAmt.DataPropertyName = "MFreeAmt"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "n2"
        Me.MFreeAmt.DefaultCellStyle = DataGridViewCellStyle27
        Me.MFreeAmt.HeaderText = "FreeAmt"
        Me.MFreeAmt.Name = "MFreeAmt"
        Me.MFreeAmt.ReadOnly = True
        Me.MFreeAmt.Visible = False
        '
        'MStockInHand
        '
        Me.MStockInHand.DataPropertyName = "MStockInHand"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N2"
        DataGridViewCellStyle28.NullValue = "0"
        Me.MStockInHand.DefaultCellStyle = DataGridViewCellStyle28
        Me.MStockInHand.HeaderText = "StockInHand"
        Me.MStockInHand.Name = "MStockInHand"
        Me.MStockInHand.ReadOnly = True
        '
        'MRebatePer
        '
        Me.MRebatePer.DataPropertyName = "MRebatePer"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N3"
        Me.MRebatePer.DefaultCellStyle = DataGridViewCellStyle29
        Me.MRebatePer.HeaderText = "Rebate %"
        Me.MRebatePer.Name = "MRebatePer"
        Me.MRebatePer.ReadOnly = True
        Me.MRebatePer.Width = 60
        '
        'MRebateAmt
        '
        Me.MRebateAmt.DataPropertyName = "MRebateAmt"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "N3"
        Me.MRebateAmt.DefaultCellStyle = DataGridViewCellStyle30
        Me.MRebateAmt.HeaderText = "Rebate"
        Me.MRebateAmt.Name = "MRebateAmt"
        Me.MRebateAmt.ReadOnly = True
        Me.MRebateAmt.Width = 80
        '
        'MTotalAfterDisc
        '
        Me.MTotalAfterDisc.DataPropertyName = "MTotalAfterDisc"
        Me.MTotalAfterDisc.HeaderText = "MTotalAfterDisc"
        Me.MTotalAfterDisc.Name = "MTotalAfterDisc"
        Me.MTotalAfterDisc.ReadOnly = True
        '
        'FillByDateRangeToolStrip
        '
        Me.FillByDateRangeToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.FillByDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MDateToolStripLabel, Me.MDateToolStripTextBox, Me.MDate2ToolStripLabel, Me.MDate2ToolStripTextBox, Me.FillByDateRangeToolStripButton})
        Me.FillByDateRangeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByDateRangeToolStrip.Name = "FillByDateRangeToolStrip"
        Me.FillByDateRangeToolStrip.Size = New System.Drawing.Size(996, 25)
        Me.FillByDateRangeToolStrip.TabIndex = 391
        Me.FillByDateRangeToolStrip.Text = "FillByDateRangeToolStrip"
        Me.FillByDateRangeToolStrip.Visible = False
        '
        'MDateToolStripLabel
        '
        Me.MDateToolStripLabel.Name = "MDateToolStripLabel"
        Me.MDateToolStripLabel.Size = New System.Drawing.Size(45, 22)
        Me.MDateToolStripLabel.Text = "MDate:"
        '
        'MDateToolStripTextBox
        '
        Me.MDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MDateToolStripTextBox.Name = "MDateToolStripTextBox"
        Me.MDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MDate2ToolStripLabel
        '
        Me.MDate2ToolStripLabel.Name = "MDate2ToolStripLabel"
        Me.MDate2ToolStripLabel.Size = New System.Drawing.Size(51, 22)
        Me.MDate2ToolStripLabel.Text = "MDate2:"
        '
        'MDate2ToolStripTextBox
        '
        Me.MDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MDate2ToolStripTextBox.Name = "MDate2ToolStripTextBox"
        Me.MDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByDateRangeToolStripButton
        '
        Me.FillByDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByDateRangeToolStripButton.Name = "FillByDateRangeToolStripButton"
        Me.FillByDateRangeToolStripButton.Size = New System.Drawing.Size(96, 22)
        Me.FillByDateRangeToolStripButton.Text = "FillByDateRange"
        '
        'pvrptgenat
        '
        Me.pvrptgenat.AutoSize = True
        Me.pvrptgenat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvrptgenat.Location = New System.Drawing.Point(6, 23)
        Me.pvrptgenat.Name = "pvrptgenat"
        Me.pvrptgenat.Size = New System.Drawing.Size(70, 13)
        Me.pvrptgenat.TabIndex = 390
        Me.pvrptgenat.Text = "Generated At"
        Me.pvrptgenat.Visible = False
        '
        'pvdatebetween
        '
        Me.pvdatebetween.AutoSize = True
        Me.pvdatebetween.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvdatebetween.Location = New System.Drawing.Point(6, 4)
        Me.pvdatebetween.Name = "pvdatebetween"
        Me.pvdatebetween.Size = New System.Drawing.Size(75, 13)
        Me.pvdatebetween.TabIndex = 389
        Me.pvdatebetween.Text = "Date Between"
        Me.pvdatebetween.Visible = False
        '
        'pttempsettlink
        '
        Me.pttempsettlink.AutoSize = True
        Me.pttempsettlink.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pttempsettlink.Location = New System.Drawing.Point(356, 93)
        Me.pttempsettlink.Name = "pttempsettlink"
        Me.pttempsettlink.Size = New System.Drawing.Size(34, 13)
        Me.pttempsettlink.TabIndex = 387
        Me.pttempsettlink.TabStop = True
        Me.pttempsettlink.Text = "Menu"
        '
        'pvtemplatepreviewbtn
        '
        Me.pvtemplatepreviewbtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pvtemplatepreviewbtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.pvtemplatepreviewbtn.FlatAppearance.BorderSize = 0
        Me.pvtemplatepreviewbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.pvtemplatepreviewbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.pvtemplatepreviewbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pvtemplatepreviewbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvtemplatepreviewbtn.ForeColor = System.Drawing.Color.White
        Me.pvtemplatepreviewbtn.Location = New System.Drawing.Point(409, 89)
        Me.pvtemplatepreviewbtn.Name = "pvtemplatepreviewbtn"
        Me.pvtemplatepreviewbtn.Size = New System.Drawing.Size(69, 21)
        Me.pvtemplatepreviewbtn.TabIndex = 386
        Me.pvtemplatepreviewbtn.Text = "Preview"
        Me.pvtemplatepreviewbtn.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button53.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button53.FlatAppearance.BorderSize = 0
        Me.Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.White
        Me.Button53.Location = New System.Drawing.Point(98, 89)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(67, 21)
        Me.Button53.TabIndex = 384
        Me.Button53.Text = "Template"
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button53.UseVisualStyleBackColor = False
        '
        'pvtemplatescmb
        '
        Me.pvtemplatescmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.pvtemplatescmb.FormattingEnabled = True
        Me.pvtemplatescmb.Location = New System.Drawing.Point(165, 89)
        Me.pvtemplatescmb.Name = "pvtemplatescmb"
        Me.pvtemplatescmb.Size = New System.Drawing.Size(245, 21)
        Me.pvtemplatescmb.TabIndex = 383
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1033, 56)
        Me.Panel1.TabIndex = 392
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Button5)
        Me.Panel10.Controls.Add(Me.pvrptgenat)
        Me.Panel10.Controls.Add(Me.CloseBtn)
        Me.Panel10.Controls.Add(Me.pvdatebetween)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel10.Location = New System.Drawing.Point(610, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(423, 56)
        Me.Panel10.TabIndex = 393
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(297, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 56)
        Me.Button5.TabIndex = 393
        Me.Button5.Text = "_"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.Color.White
        Me.CloseBtn.Dock = System.Windows.Forms.DockStyle.Right
        Me.CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CloseBtn.FlatAppearance.BorderSize = 0
        Me.CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseBtn.ForeColor = System.Drawing.Color.Black
        Me.CloseBtn.Location = New System.Drawing.Point(339, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(84, 56)
        Me.CloseBtn.TabIndex = 392
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Panel7)
        Me.Panel9.Controls.Add(Me.ToExcel)
        Me.Panel9.Controls.Add(Me.SummarizeBtn)
        Me.Panel9.Controls.Add(Me.ColumnBtn)
        Me.Panel9.Controls.Add(Me.PrintBtn)
        Me.Panel9.Controls.Add(Me.Button18)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(370, 56)
        Me.Panel9.TabIndex = 391
        Me.Panel9.Visible = False
        '
        'Panel7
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
        Me.Panel7.Location = New System.Drawing.Point(293, 17)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(42, 19)
        Me.Panel7.TabIndex = 1
        '
        'OldDt
        '
        Me.OldDt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OldDt.Location = New System.Drawing.Point(254, 36)
        Me.OldDt.Name = "OldDt"
        Me.OldDt.Size = New System.Drawing.Size(85, 20)
        Me.OldDt.TabIndex = 394
        Me.OldDt.Value = New Date(1800, 3, 20, 0, 0, 0, 0)
        '
        'ColumnsBtn
        '
        Me.ColumnsBtn.Location = New System.Drawing.Point(178, 25)
        Me.ColumnsBtn.Name = "ColumnsBtn"
        Me.ColumnsBtn.Size = New System.Drawing.Size(55, 28)
        Me.ColumnsBtn.TabIndex = 22262
        Me.ColumnsBtn.Text = "Columns"
        Me.ColumnsBtn.UseVisualStyleBackColor = True
        '
        'StockBtn
        '
        Me.StockBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StockBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.StockBtn.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.StockBtn.FlatAppearance.BorderSize = 0
        Me.StockBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.StockBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.StockBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StockBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockBtn.ForeColor = System.Drawing.Color.White
        Me.StockBtn.Location = New System.Drawing.Point(254, 15)
        Me.StockBtn.Name = "StockBtn"
        Me.StockBtn.Size = New System.Drawing.Size(85, 25)
        Me.StockBtn.TabIndex = 22263
        Me.StockBtn.Text = "AvailableStk"
        Me.StockBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.StockBtn, "Summarize")
        Me.StockBtn.UseVisualStyleBackColor = False
        '
        'CLTraItmRptDataGridView
        '
        Me.CLTraItmRptDataGridView.AllowUserToAddRows = False
        Me.CLTraItmRptDataGridView.AllowUserToDeleteRows = False
        Me.CLTraItmRptDataGridView.AutoGenerateColumns = False
        Me.CLTraItmRptDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CLTraItmRptDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.iProfitPer, Me.iNonTaxableAmt, Me.iFreeQty, Me.iFreeAmt, Me.iStockInHand})
        Me.CLTraItmRptDataGridView.DataSource = Me.CLTraItmRptBindingSource
        Me.CLTraItmRptDataGridView.Location = New System.Drawing.Point(183, 77)
        Me.CLTraItmRptDataGridView.Name = "CLTraItmRptDataGridView"
        Me.CLTraItmRptDataGridView.ReadOnly = True
        Me.CLTraItmRptDataGridView.Size = New System.Drawing.Size(244, 138)
        Me.CLTraItmRptDataGridView.TabIndex = 396
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "iDate"
        Me.DataGridViewTextBoxColumn24.HeaderText = "iDate"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "iBranch"
        Me.DataGridViewTextBoxColumn25.HeaderText = "iBranch"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "iVoucher"
        Me.DataGridViewTextBoxColumn26.HeaderText = "iVoucher"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "iVoucherType"
        Me.DataGridViewTextBoxColumn27.HeaderText = "iVoucherType"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "iInvNo"
        Me.DataGridViewTextBoxColumn28.HeaderText = "iInvNo"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "iParty"
        Me.DataGridViewTextBoxColumn29.HeaderText = "iParty"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "iTaxNo"
        Me.DataGridViewTextBoxColumn30.HeaderText = "iTaxNo"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "iReference"
        Me.DataGridViewTextBoxColumn31.HeaderText = "iReference"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "iPriceList"
        Me.DataGridViewTextBoxColumn32.HeaderText = "iPriceList"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "iEmployee"
        Me.DataGridViewTextBoxColumn33.HeaderText = "iEmployee"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "iMOP"
        Me.DataGridViewTextBoxColumn34.HeaderText = "iMOP"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "iUser"
        Me.DataGridViewTextBoxColumn35.HeaderText = "iUser"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "iItemName"
        Me.DataGridViewTextBoxColumn36.HeaderText = "iItemName"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "iItemOthLang"
        Me.DataGridViewTextBoxColumn37.HeaderText = "iItemOthLang"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "iItemCode"
        Me.DataGridViewTextBoxColumn38.HeaderText = "iItemCode"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "iBarcode"
        Me.DataGridViewTextBoxColumn39.HeaderText = "iBarcode"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "iModeOfItem"
        Me.DataGridViewTextBoxColumn40.HeaderText = "iModeOfItem"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "iUnit"
        Me.DataGridViewTextBoxColumn41.HeaderText = "iUnit"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "iCategory"
        Me.DataGridViewTextBoxColumn42.HeaderText = "iCategory"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "iManufacturer"
        Me.DataGridViewTextBoxColumn43.HeaderText = "iManufacturer"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "iRack"
        Me.DataGridViewTextBoxColumn44.HeaderText = "iRack"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "iSection"
        Me.DataGridViewTextBoxColumn52.HeaderText = "iSection"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "iCountryOfOrigin"
        Me.DataGridViewTextBoxColumn58.HeaderText = "iCountryOfOrigin"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "iBatchCode"
        Me.DataGridViewTextBoxColumn73.HeaderText = "iBatchCode"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "iExpiryDate"
        Me.DataGridViewTextBoxColumn74.HeaderText = "iExpiryDate"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "iTaxClass"
        Me.DataGridViewTextBoxColumn81.HeaderText = "iTaxClass"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "iTaxPer"
        Me.DataGridViewTextBoxColumn82.HeaderText = "iTaxPer"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "iQty"
        Me.DataGridViewTextBoxColumn83.HeaderText = "iQty"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "iRate"
        Me.DataGridViewTextBoxColumn84.HeaderText = "iRate"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "iDiscountPerPerItem"
        Me.DataGridViewTextBoxColumn85.HeaderText = "iDiscountPerPerItem"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "iDiscountAmtPerItem"
        Me.DataGridViewTextBoxColumn86.HeaderText = "iDiscountAmtPerItem"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "iTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn87.HeaderText = "iTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.ReadOnly = True
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "iTaxRatePerItem"
        Me.DataGridViewTextBoxColumn88.HeaderText = "iTaxRatePerItem"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.ReadOnly = True
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "iTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn95.HeaderText = "iTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.ReadOnly = True
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "iSGSTPer"
        Me.DataGridViewTextBoxColumn96.HeaderText = "iSGSTPer"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.ReadOnly = True
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "iSGSTAmt"
        Me.DataGridViewTextBoxColumn97.HeaderText = "iSGSTAmt"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.ReadOnly = True
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "iCGSTPer"
        Me.DataGridViewTextBoxColumn101.HeaderText = "iCGSTPer"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.ReadOnly = True
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "iCGSTAmt"
        Me.DataGridViewTextBoxColumn102.HeaderText = "iCGSTAmt"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.ReadOnly = True
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "iIGSTPer"
        Me.DataGridViewTextBoxColumn103.HeaderText = "iIGSTPer"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.ReadOnly = True
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "iIGSTAmt"
        Me.DataGridViewTextBoxColumn104.HeaderText = "iIGSTAmt"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.ReadOnly = True
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "iCessPer"
        Me.DataGridViewTextBoxColumn105.HeaderText = "iCessPer"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.ReadOnly = True
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "iCessAmt"
        Me.DataGridViewTextBoxColumn106.HeaderText = "iCessAmt"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.ReadOnly = True
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "iGrandTotal"
        Me.DataGridViewTextBoxColumn108.HeaderText = "iGrandTotal"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.ReadOnly = True
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "iDiscountTotal"
        Me.DataGridViewTextBoxColumn109.HeaderText = "iDiscountTotal"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.ReadOnly = True
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "iTaxableTotal"
        Me.DataGridViewTextBoxColumn110.HeaderText = "iTaxableTotal"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.ReadOnly = True
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "iTaxTotal"
        Me.DataGridViewTextBoxColumn111.HeaderText = "iTaxTotal"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.ReadOnly = True
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "iNetTotal"
        Me.DataGridViewTextBoxColumn112.HeaderText = "iNetTotal"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.ReadOnly = True
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "iLineDescription"
        Me.DataGridViewTextBoxColumn113.HeaderText = "iLineDescription"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.ReadOnly = True
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "iImportingStatus"
        Me.DataGridViewTextBoxColumn114.HeaderText = "iImportingStatus"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.ReadOnly = True
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "iCostRate"
        Me.DataGridViewTextBoxColumn115.HeaderText = "iCostRate"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.ReadOnly = True
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "iProfitPerqty"
        Me.DataGridViewTextBoxColumn116.HeaderText = "iProfitPerqty"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.ReadOnly = True
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "iProfitTotal"
        Me.DataGridViewTextBoxColumn117.HeaderText = "iProfitTotal"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.ReadOnly = True
        '
        'iProfitPer
        '
        Me.iProfitPer.DataPropertyName = "iProfitPer"
        Me.iProfitPer.HeaderText = "iProfitPer"
        Me.iProfitPer.Name = "iProfitPer"
        Me.iProfitPer.ReadOnly = True
        '
        'iNonTaxableAmt
        '
        Me.iNonTaxableAmt.DataPropertyName = "iNonTaxableAmt"
        Me.iNonTaxableAmt.HeaderText = "iNonTaxableAmt"
        Me.iNonTaxableAmt.Name = "iNonTaxableAmt"
        Me.iNonTaxableAmt.ReadOnly = True
        '
        'iFreeQty
        '
        Me.iFreeQty.DataPropertyName = "iFreeQty"
        Me.iFreeQty.HeaderText = "iFreeQty"
        Me.iFreeQty.Name = "iFreeQty"
        Me.iFreeQty.ReadOnly = True
        '
        'iFreeAmt
        '
        Me.iFreeAmt.DataPropertyName = "iFreeAmt"
        Me.iFreeAmt.HeaderText = "iFreeAmt"
        Me.iFreeAmt.Name = "iFreeAmt"
        Me.iFreeAmt.ReadOnly = True
        '
        'iStockInHand
        '
        Me.iStockInHand.DataPropertyName = "iStockInHand"
        Me.iStockInHand.HeaderText = "iStockInHand"
        Me.iStockInHand.Name = "iStockInHand"
        Me.iStockInHand.ReadOnly = True
        '
        'CLTraItmRptBindingSource
        '
        Me.CLTraItmRptBindingSource.DataMember = "CLTraItmRpt"
        Me.CLTraItmRptBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ViewTxt
        '
        Me.ViewTxt.Location = New System.Drawing.Point(17, 84)
        Me.ViewTxt.Name = "ViewTxt"
        Me.ViewTxt.Size = New System.Drawing.Size(67, 20)
        Me.ViewTxt.TabIndex = 379
        '
        'reportgeneratedtime
        '
        Me.reportgeneratedtime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.reportgeneratedtime.Location = New System.Drawing.Point(19, 152)
        Me.reportgeneratedtime.Name = "reportgeneratedtime"
        Me.reportgeneratedtime.Size = New System.Drawing.Size(112, 20)
        Me.reportgeneratedtime.TabIndex = 378
        '
        'generatedatpicker
        '
        Me.generatedatpicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.generatedatpicker.Location = New System.Drawing.Point(19, 126)
        Me.generatedatpicker.Name = "generatedatpicker"
        Me.generatedatpicker.Size = New System.Drawing.Size(112, 20)
        Me.generatedatpicker.TabIndex = 377
        '
        'ReportTittleDataGridView
        '
        Me.ReportTittleDataGridView.AllowUserToAddRows = False
        Me.ReportTittleDataGridView.AllowUserToDeleteRows = False
        Me.ReportTittleDataGridView.AutoGenerateColumns = False
        Me.ReportTittleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReportTittleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.ReportTittleDataGridView.DataSource = Me.ReportTittleBindingSource
        Me.ReportTittleDataGridView.Location = New System.Drawing.Point(19, 25)
        Me.ReportTittleDataGridView.Name = "ReportTittleDataGridView"
        Me.ReportTittleDataGridView.ReadOnly = True
        Me.ReportTittleDataGridView.Size = New System.Drawing.Size(135, 44)
        Me.ReportTittleDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "RptID"
        Me.DataGridViewTextBoxColumn17.HeaderText = "RptID"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "RptBranch"
        Me.DataGridViewTextBoxColumn18.HeaderText = "RptBranch"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "RptTittle"
        Me.DataGridViewTextBoxColumn19.HeaderText = "RptTittle"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "RptDateFrmAndTo"
        Me.DataGridViewTextBoxColumn20.HeaderText = "RptDateFrmAndTo"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ReportGeneratedAt"
        Me.DataGridViewTextBoxColumn21.HeaderText = "ReportGeneratedAt"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "OpeningBalance"
        Me.DataGridViewTextBoxColumn22.HeaderText = "OpeningBalance"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'CompanyTBLDataGridView
        '
        Me.CompanyTBLDataGridView.AllowUserToAddRows = False
        Me.CompanyTBLDataGridView.AllowUserToDeleteRows = False
        Me.CompanyTBLDataGridView.AutoGenerateColumns = False
        Me.CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CompanyTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.CompanyTBLDataGridView.DataSource = Me.CompanyTBLBindingSource
        Me.CompanyTBLDataGridView.Location = New System.Drawing.Point(112, 75)
        Me.CompanyTBLDataGridView.Name = "CompanyTBLDataGridView"
        Me.CompanyTBLDataGridView.ReadOnly = True
        Me.CompanyTBLDataGridView.Size = New System.Drawing.Size(65, 29)
        Me.CompanyTBLDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ComID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ComID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ComName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ComName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ComTaxNo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ComTaxNo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ComCountry"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ComCountry"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ComState"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ComState"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ComAddress"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ComAddress"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "ComLogo"
        Me.DataGridViewImageColumn1.HeaderText = "ComLogo"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn7.HeaderText = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ComMajorCur"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ComMajorCur"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ComMinorCur"
        Me.DataGridViewTextBoxColumn9.HeaderText = "ComMinorCur"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ComSymbol"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ComSymbol"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn11.HeaderText = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn12.HeaderText = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn13.HeaderText = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ComBranch"
        Me.DataGridViewTextBoxColumn14.HeaderText = "ComBranch"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ComTaxType"
        Me.DataGridViewTextBoxColumn15.HeaderText = "ComTaxType"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ComStockCalculationMode"
        Me.DataGridViewTextBoxColumn16.HeaderText = "ComStockCalculationMode"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'ToExcel
        '
        Me.ToExcel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToExcel.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ToExcel.FlatAppearance.BorderSize = 0
        Me.ToExcel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ToExcel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ToExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToExcel.ForeColor = System.Drawing.Color.White
        Me.ToExcel.Image = CType(resources.GetObject("ToExcel.Image"), System.Drawing.Image)
        Me.ToExcel.Location = New System.Drawing.Point(54, 6)
        Me.ToExcel.Name = "ToExcel"
        Me.ToExcel.Size = New System.Drawing.Size(45, 45)
        Me.ToExcel.TabIndex = 22263
        Me.ToExcel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.ToExcel, "Excel - Export")
        Me.ToExcel.UseVisualStyleBackColor = False
        '
        'SummarizeBtn
        '
        Me.SummarizeBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SummarizeBtn.BackgroundImage = CType(resources.GetObject("SummarizeBtn.BackgroundImage"), System.Drawing.Image)
        Me.SummarizeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.SummarizeBtn.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.SummarizeBtn.FlatAppearance.BorderSize = 0
        Me.SummarizeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SummarizeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SummarizeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SummarizeBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummarizeBtn.ForeColor = System.Drawing.Color.White
        Me.SummarizeBtn.Location = New System.Drawing.Point(195, 6)
        Me.SummarizeBtn.Name = "SummarizeBtn"
        Me.SummarizeBtn.Size = New System.Drawing.Size(45, 45)
        Me.SummarizeBtn.TabIndex = 22262
        Me.SummarizeBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.SummarizeBtn, "Summarize")
        Me.SummarizeBtn.UseVisualStyleBackColor = False
        '
        'ColumnBtn
        '
        Me.ColumnBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ColumnBtn.BackgroundImage = CType(resources.GetObject("ColumnBtn.BackgroundImage"), System.Drawing.Image)
        Me.ColumnBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ColumnBtn.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.ColumnBtn.FlatAppearance.BorderSize = 0
        Me.ColumnBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ColumnBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ColumnBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColumnBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnBtn.ForeColor = System.Drawing.Color.White
        Me.ColumnBtn.Location = New System.Drawing.Point(148, 6)
        Me.ColumnBtn.Name = "ColumnBtn"
        Me.ColumnBtn.Size = New System.Drawing.Size(45, 45)
        Me.ColumnBtn.TabIndex = 22261
        Me.ColumnBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.ColumnBtn, "Enable / Disable Columns")
        Me.ColumnBtn.UseVisualStyleBackColor = False
        '
        'PrintBtn
        '
        Me.PrintBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PrintBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PrintBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PrintBtn.FlatAppearance.BorderSize = 0
        Me.PrintBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PrintBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PrintBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintBtn.ForeColor = System.Drawing.Color.White
        Me.PrintBtn.Image = CType(resources.GetObject("PrintBtn.Image"), System.Drawing.Image)
        Me.PrintBtn.Location = New System.Drawing.Point(7, 6)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(45, 45)
        Me.PrintBtn.TabIndex = 22259
        Me.PrintBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.PrintBtn, "Print")
        Me.PrintBtn.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Image = CType(resources.GetObject("Button18.Image"), System.Drawing.Image)
        Me.Button18.Location = New System.Drawing.Point(101, 6)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(45, 45)
        Me.Button18.TabIndex = 22260
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button18, "Open Voucher")
        Me.Button18.UseVisualStyleBackColor = False
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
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
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(353, 789)
        Me.Panel2.TabIndex = 389
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel15, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(353, 789)
        Me.TableLayoutPanel1.TabIndex = 393
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Panel4)
        Me.Panel15.Controls.Add(Me.Panel14)
        Me.Panel15.Controls.Add(Me.Panel13)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(3, 3)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(347, 783)
        Me.Panel15.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 91)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(347, 542)
        Me.Panel4.TabIndex = 0
        '
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveBorder
        Me.LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.ColumnHeadersVisible = False
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn118, Me.LedShelfRent})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle71.BackColor = System.Drawing.SystemColors.ActiveBorder
        DataGridViewCellStyle71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle71.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle71.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle71.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle71.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle71
        Me.LedgerHeadTblDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.RowTemplate.Height = 30
        Me.LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(347, 542)
        Me.LedgerHeadTblDataGridView.TabIndex = 402
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn118.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.ReadOnly = True
        '
        'LedShelfRent
        '
        Me.LedShelfRent.DataPropertyName = "LedShelfRent"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle72.Format = "N3"
        Me.LedShelfRent.DefaultCellStyle = DataGridViewCellStyle72
        Me.LedShelfRent.HeaderText = "LedShelfRent"
        Me.LedShelfRent.Name = "LedShelfRent"
        Me.LedShelfRent.ReadOnly = True
        Me.LedShelfRent.Width = 50
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Button10)
        Me.Panel14.Controls.Add(Me.Button3)
        Me.Panel14.Controls.Add(Me.Button1)
        Me.Panel14.Controls.Add(Me.DateTimePicker2)
        Me.Panel14.Controls.Add(Me.ComboBox1)
        Me.Panel14.Controls.Add(Me.allbranchcheck)
        Me.Panel14.Controls.Add(Me.VoucherCmb)
        Me.Panel14.Controls.Add(Me.Button9)
        Me.Panel14.Controls.Add(Me.ConditionCmb)
        Me.Panel14.Controls.Add(Me.Button2)
        Me.Panel14.Controls.Add(Me.DateTimePicker1)
        Me.Panel14.Controls.Add(Me.Button4)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel14.Location = New System.Drawing.Point(0, 633)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(347, 150)
        Me.Panel14.TabIndex = 2
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(9, 109)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(330, 30)
        Me.Button3.TabIndex = 383
        Me.Button3.Text = "Show Report"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(9, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 21)
        Me.Button1.TabIndex = 405
        Me.Button1.Text = "Voucher"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.BranchHeadTblBindingSource
        Me.ComboBox1.DisplayMember = "BranchName"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(100, 31)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(239, 21)
        Me.ComboBox1.TabIndex = 404
        '
        'allbranchcheck
        '
        Me.allbranchcheck.AutoSize = True
        Me.allbranchcheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.allbranchcheck.FlatAppearance.BorderSize = 0
        Me.allbranchcheck.ForeColor = System.Drawing.Color.White
        Me.allbranchcheck.Location = New System.Drawing.Point(62, 34)
        Me.allbranchcheck.Name = "allbranchcheck"
        Me.allbranchcheck.Size = New System.Drawing.Size(37, 17)
        Me.allbranchcheck.TabIndex = 410
        Me.allbranchcheck.Text = "All"
        Me.allbranchcheck.UseVisualStyleBackColor = False
        '
        'VoucherCmb
        '
        Me.VoucherCmb.DataSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherCmb.DisplayMember = "VoucherName"
        Me.VoucherCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VoucherCmb.FormattingEnabled = True
        Me.VoucherCmb.Location = New System.Drawing.Point(100, 6)
        Me.VoucherCmb.Name = "VoucherCmb"
        Me.VoucherCmb.Size = New System.Drawing.Size(239, 21)
        Me.VoucherCmb.TabIndex = 403
        '
        'ConditionCmb
        '
        Me.ConditionCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConditionCmb.FormattingEnabled = True
        Me.ConditionCmb.Items.AddRange(New Object() {"By Party", "All Parties"})
        Me.ConditionCmb.Location = New System.Drawing.Point(100, 56)
        Me.ConditionCmb.Name = "ConditionCmb"
        Me.ConditionCmb.Size = New System.Drawing.Size(239, 21)
        Me.ConditionCmb.TabIndex = 407
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(9, 31)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 21)
        Me.Button2.TabIndex = 406
        Me.Button2.Text = "Branch"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(9, 56)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 21)
        Me.Button4.TabIndex = 409
        Me.Button4.Text = "Condition"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.SearchText2)
        Me.Panel13.Controls.Add(Me.Button29)
        Me.Panel13.Controls.Add(Me.pvtittle)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(347, 91)
        Me.Panel13.TabIndex = 1
        '
        'SearchText2
        '
        Me.SearchText2.BackColor = System.Drawing.Color.LightGray
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchText2.ForeColor = System.Drawing.Color.Black
        Me.SearchText2.Location = New System.Drawing.Point(49, 55)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(289, 28)
        Me.SearchText2.TabIndex = 490
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Teal
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Location = New System.Drawing.Point(7, 53)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(333, 32)
        Me.Button29.TabIndex = 491
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'pvtittle
        '
        Me.pvtittle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pvtittle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvtittle.Location = New System.Drawing.Point(0, 0)
        Me.pvtittle.Name = "pvtittle"
        Me.pvtittle.Size = New System.Drawing.Size(347, 41)
        Me.pvtittle.TabIndex = 408
        Me.pvtittle.Text = "Tittle"
        Me.pvtittle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pvtittle.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        '
        'ReportTittleTableAdapter
        '
        Me.ReportTittleTableAdapter.ClearBeforeFill = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.Panel1)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(353, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1033, 789)
        Me.Panel5.TabIndex = 394
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.Controls.Add(Me.logopnl)
        Me.Panel8.Controls.Add(Me.ReportViewer1)
        Me.Panel8.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 56)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1033, 597)
        Me.Panel8.TabIndex = 394
        '
        'logopnl
        '
        Me.logopnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.logopnl.Image = CType(resources.GetObject("logopnl.Image"), System.Drawing.Image)
        Me.logopnl.Location = New System.Drawing.Point(0, 0)
        Me.logopnl.Name = "logopnl"
        Me.logopnl.Size = New System.Drawing.Size(1033, 597)
        Me.logopnl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.logopnl.TabIndex = 396
        Me.logopnl.TabStop = False
        Me.logopnl.WaitOnLoad = True
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.Panel12)
        Me.Panel6.Controls.Add(Me.Panel3)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(0, 653)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1033, 136)
        Me.Panel6.TabIndex = 393
        Me.Panel6.Visible = False
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label3)
        Me.Panel12.Controls.Add(Me.RebateTotal)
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
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel12.Location = New System.Drawing.Point(34, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(484, 136)
        Me.Panel12.TabIndex = 393
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.Location = New System.Drawing.Point(243, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 16)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Rebate"
        '
        'RebateTotal
        '
        Me.RebateTotal.BackColor = System.Drawing.Color.Gainsboro
        Me.RebateTotal.Location = New System.Drawing.Point(341, 94)
        Me.RebateTotal.Name = "RebateTotal"
        Me.RebateTotal.Size = New System.Drawing.Size(129, 16)
        Me.RebateTotal.TabIndex = 18
        Me.RebateTotal.Text = "0.00"
        Me.RebateTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.Location = New System.Drawing.Point(243, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 16)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "TAX"
        '
        'taxtxt
        '
        Me.taxtxt.BackColor = System.Drawing.Color.Gainsboro
        Me.taxtxt.Location = New System.Drawing.Point(341, 77)
        Me.taxtxt.Name = "taxtxt"
        Me.taxtxt.Size = New System.Drawing.Size(129, 16)
        Me.taxtxt.TabIndex = 16
        Me.taxtxt.Text = "0.00"
        Me.taxtxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.Label9.Location = New System.Drawing.Point(243, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 16)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Non Taxable Value"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.Location = New System.Drawing.Point(243, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Taxable Value"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.Location = New System.Drawing.Point(243, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 16)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Discount"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.Location = New System.Drawing.Point(243, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Grand Total"
        '
        'nontaxabletxt
        '
        Me.nontaxabletxt.BackColor = System.Drawing.Color.Gainsboro
        Me.nontaxabletxt.Location = New System.Drawing.Point(341, 60)
        Me.nontaxabletxt.Name = "nontaxabletxt"
        Me.nontaxabletxt.Size = New System.Drawing.Size(129, 16)
        Me.nontaxabletxt.TabIndex = 11
        Me.nontaxabletxt.Text = "0.00"
        Me.nontaxabletxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grandtotaltxt
        '
        Me.grandtotaltxt.BackColor = System.Drawing.Color.Gainsboro
        Me.grandtotaltxt.Location = New System.Drawing.Point(341, 9)
        Me.grandtotaltxt.Name = "grandtotaltxt"
        Me.grandtotaltxt.Size = New System.Drawing.Size(129, 16)
        Me.grandtotaltxt.TabIndex = 10
        Me.grandtotaltxt.Text = "0.00"
        Me.grandtotaltxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'taxabletxt
        '
        Me.taxabletxt.BackColor = System.Drawing.Color.Gainsboro
        Me.taxabletxt.Location = New System.Drawing.Point(341, 43)
        Me.taxabletxt.Name = "taxabletxt"
        Me.taxabletxt.Size = New System.Drawing.Size(129, 16)
        Me.taxabletxt.TabIndex = 9
        Me.taxabletxt.Text = "0.00"
        Me.taxabletxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'discoundtxt
        '
        Me.discoundtxt.BackColor = System.Drawing.Color.Gainsboro
        Me.discoundtxt.Location = New System.Drawing.Point(341, 26)
        Me.discoundtxt.Name = "discoundtxt"
        Me.discoundtxt.Size = New System.Drawing.Size(129, 16)
        Me.discoundtxt.TabIndex = 8
        Me.discoundtxt.Text = "0.00"
        Me.discoundtxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.LedMobNoTextBox)
        Me.Panel3.Controls.Add(Me.send)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.pttempsettlink)
        Me.Panel3.Controls.Add(Me.Button53)
        Me.Panel3.Controls.Add(Me.pvtemplatepreviewbtn)
        Me.Panel3.Controls.Add(Me.pvtemplatescmb)
        Me.Panel3.Controls.Add(LedMobNoLabel)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(518, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(515, 136)
        Me.Panel3.TabIndex = 391
        Me.Panel3.Visible = False
        '
        'LedMobNoTextBox
        '
        Me.LedMobNoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LedMobNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedMobNo", True))
        Me.LedMobNoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LedMobNoTextBox.Location = New System.Drawing.Point(121, 26)
        Me.LedMobNoTextBox.Name = "LedMobNoTextBox"
        Me.LedMobNoTextBox.Size = New System.Drawing.Size(276, 35)
        Me.LedMobNoTextBox.TabIndex = 396
        '
        'send
        '
        Me.send.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.send.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.send.FlatAppearance.BorderSize = 0
        Me.send.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.send.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.send.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.send.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.send.ForeColor = System.Drawing.Color.White
        Me.send.Image = CType(resources.GetObject("send.Image"), System.Drawing.Image)
        Me.send.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.send.Location = New System.Drawing.Point(395, 26)
        Me.send.Name = "send"
        Me.send.Size = New System.Drawing.Size(82, 35)
        Me.send.TabIndex = 395
        Me.send.Text = "            Send"
        Me.send.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.send.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(6, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 21)
        Me.Label1.TabIndex = 394
        Me.Label1.Text = "Select A Template  >>"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReDesignTemplateToolStripMenuItem, Me.ImportNewTemplatesFromStoreToolStripMenuItem, Me.ImportTemplatesFromFileToolStripMenuItem, Me.CopyTemplateToolStripMenuItem, Me.DeleteTemplateToolStripMenuItem, Me.RefreshTemplateToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(255, 136)
        '
        'ReDesignTemplateToolStripMenuItem
        '
        Me.ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem"
        Me.ReDesignTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.ReDesignTemplateToolStripMenuItem.Text = "Re-Design Template"
        '
        'ImportNewTemplatesFromStoreToolStripMenuItem
        '
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Name = "ImportNewTemplatesFromStoreToolStripMenuItem"
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Text = "Import New Templates From Store"
        '
        'ImportTemplatesFromFileToolStripMenuItem
        '
        Me.ImportTemplatesFromFileToolStripMenuItem.Name = "ImportTemplatesFromFileToolStripMenuItem"
        Me.ImportTemplatesFromFileToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.ImportTemplatesFromFileToolStripMenuItem.Text = "Import Templates From File"
        '
        'CopyTemplateToolStripMenuItem
        '
        Me.CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem"
        Me.CopyTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.CopyTemplateToolStripMenuItem.Text = "Copy Template"
        '
        'DeleteTemplateToolStripMenuItem
        '
        Me.DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem"
        Me.DeleteTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.DeleteTemplateToolStripMenuItem.Text = "Delete Template"
        '
        'RefreshTemplateToolStripMenuItem
        '
        Me.RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem"
        Me.RefreshTemplateToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.RefreshTemplateToolStripMenuItem.Text = "Refresh Template"
        '
        'FillByMVoucherNameDateRangeToolStrip
        '
        Me.FillByMVoucherNameDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MVoucherNameToolStripLabel, Me.MVoucherNameToolStripTextBox, Me.MDateToolStripLabel1, Me.MDateToolStripTextBox1, Me.MDate2ToolStripLabel1, Me.MDate2ToolStripTextBox1, Me.FillByMVoucherNameDateRangeToolStripButton})
        Me.FillByMVoucherNameDateRangeToolStrip.Location = New System.Drawing.Point(273, 0)
        Me.FillByMVoucherNameDateRangeToolStrip.Name = "FillByMVoucherNameDateRangeToolStrip"
        Me.FillByMVoucherNameDateRangeToolStrip.Size = New System.Drawing.Size(1113, 25)
        Me.FillByMVoucherNameDateRangeToolStrip.TabIndex = 396
        Me.FillByMVoucherNameDateRangeToolStrip.Text = "FillByMVoucherNameDateRangeToolStrip"
        Me.FillByMVoucherNameDateRangeToolStrip.Visible = False
        '
        'MVoucherNameToolStripLabel
        '
        Me.MVoucherNameToolStripLabel.Name = "MVoucherNameToolStripLabel"
        Me.MVoucherNameToolStripLabel.Size = New System.Drawing.Size(96, 22)
        Me.MVoucherNameToolStripLabel.Text = "MVoucherName:"
        '
        'MVoucherNameToolStripTextBox
        '
        Me.MVoucherNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MVoucherNameToolStripTextBox.Name = "MVoucherNameToolStripTextBox"
        Me.MVoucherNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MDateToolStripLabel1
        '
        Me.MDateToolStripLabel1.Name = "MDateToolStripLabel1"
        Me.MDateToolStripLabel1.Size = New System.Drawing.Size(45, 22)
        Me.MDateToolStripLabel1.Text = "MDate:"
        '
        'MDateToolStripTextBox1
        '
        Me.MDateToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MDateToolStripTextBox1.Name = "MDateToolStripTextBox1"
        Me.MDateToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'MDate2ToolStripLabel1
        '
        Me.MDate2ToolStripLabel1.Name = "MDate2ToolStripLabel1"
        Me.MDate2ToolStripLabel1.Size = New System.Drawing.Size(51, 22)
        Me.MDate2ToolStripLabel1.Text = "MDate2:"
        '
        'MDate2ToolStripTextBox1
        '
        Me.MDate2ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MDate2ToolStripTextBox1.Name = "MDate2ToolStripTextBox1"
        Me.MDate2ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMVoucherNameDateRangeToolStripButton
        '
        Me.FillByMVoucherNameDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMVoucherNameDateRangeToolStripButton.Name = "FillByMVoucherNameDateRangeToolStripButton"
        Me.FillByMVoucherNameDateRangeToolStripButton.Size = New System.Drawing.Size(182, 22)
        Me.FillByMVoucherNameDateRangeToolStripButton.Text = "FillByMVoucherNameDateRange"
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'CLTraItmRptTableAdapter
        '
        Me.CLTraItmRptTableAdapter.ClearBeforeFill = True
        '
        'SummarizeMenu
        '
        Me.SummarizeMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ByItemSummarizedToolStripMenuItem, Me.ByCategoryToolStripMenuItem, Me.ByManufacturerSummarizedToolStripMenuItem, Me.ByEmployeeSummarizedToolStripMenuItem, Me.ByUserSummarizedToolStripMenuItem, Me.ByTaxClassSummarizedToolStripMenuItem, Me.BySectionSummarizedToolStripMenuItem, Me.ByPartySummarizedToolStripMenuItem, Me.ByRackSummarizedToolStripMenuItem})
        Me.SummarizeMenu.Name = "SummarizeMenu"
        Me.SummarizeMenu.Size = New System.Drawing.Size(240, 202)
        '
        'ByItemSummarizedToolStripMenuItem
        '
        Me.ByItemSummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByItemSummarizedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ByItemSummarizedToolStripMenuItem.Name = "ByItemSummarizedToolStripMenuItem"
        Me.ByItemSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByItemSummarizedToolStripMenuItem.Text = "By Item (Summarized)"
        '
        'ByCategoryToolStripMenuItem
        '
        Me.ByCategoryToolStripMenuItem.Image = CType(resources.GetObject("ByCategoryToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ByCategoryToolStripMenuItem.Name = "ByCategoryToolStripMenuItem"
        Me.ByCategoryToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByCategoryToolStripMenuItem.Text = "By Category (Summarized)"
        '
        'ByManufacturerSummarizedToolStripMenuItem
        '
        Me.ByManufacturerSummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByManufacturerSummarizedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ByManufacturerSummarizedToolStripMenuItem.Name = "ByManufacturerSummarizedToolStripMenuItem"
        Me.ByManufacturerSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByManufacturerSummarizedToolStripMenuItem.Text = "By Manufacturer (Summarized)"
        '
        'ByEmployeeSummarizedToolStripMenuItem
        '
        Me.ByEmployeeSummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByEmployeeSummarizedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ByEmployeeSummarizedToolStripMenuItem.Name = "ByEmployeeSummarizedToolStripMenuItem"
        Me.ByEmployeeSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByEmployeeSummarizedToolStripMenuItem.Text = "By Employee (Summarized)"
        '
        'ByUserSummarizedToolStripMenuItem
        '
        Me.ByUserSummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByUserSummarizedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ByUserSummarizedToolStripMenuItem.Name = "ByUserSummarizedToolStripMenuItem"
        Me.ByUserSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByUserSummarizedToolStripMenuItem.Text = "By User (Summarized)"
        '
        'ByTaxClassSummarizedToolStripMenuItem
        '
        Me.ByTaxClassSummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByTaxClassSummarizedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ByTaxClassSummarizedToolStripMenuItem.Name = "ByTaxClassSummarizedToolStripMenuItem"
        Me.ByTaxClassSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByTaxClassSummarizedToolStripMenuItem.Text = "By Tax Class (Summarized)"
        '
        'BySectionSummarizedToolStripMenuItem
        '
        Me.BySectionSummarizedToolStripMenuItem.Image = CType(resources.GetObject("BySectionSummarizedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BySectionSummarizedToolStripMenuItem.Name = "BySectionSummarizedToolStripMenuItem"
        Me.BySectionSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.BySectionSummarizedToolStripMenuItem.Text = "By Section (Summarized)"
        '
        'ByPartySummarizedToolStripMenuItem
        '
        Me.ByPartySummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByPartySummarizedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ByPartySummarizedToolStripMenuItem.Name = "ByPartySummarizedToolStripMenuItem"
        Me.ByPartySummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByPartySummarizedToolStripMenuItem.Text = "By Party (Summarized)"
        '
        'ByRackSummarizedToolStripMenuItem
        '
        Me.ByRackSummarizedToolStripMenuItem.Image = CType(resources.GetObject("ByRackSummarizedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ByRackSummarizedToolStripMenuItem.Name = "ByRackSummarizedToolStripMenuItem"
        Me.ByRackSummarizedToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ByRackSummarizedToolStripMenuItem.Text = "By Rack (Summarized)"
        '
        'RebateAnalysisReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1386, 789)
        Me.Controls.Add(Me.FillByMVoucherNameDateRangeToolStrip)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.FillByDateRangeToolStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RebateAnalysisReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ItemWiseTransactionReport"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.Panel15.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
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
End Namespace
