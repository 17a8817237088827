Partial Class ZReportFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim ZNetCashLabel As System.Windows.Forms.Label
        Dim ZNetCashSalesLabel As System.Windows.Forms.Label
        Dim ZCashReturnLabel As System.Windows.Forms.Label
        Dim ZCashSalesLabel As System.Windows.Forms.Label
        Dim ZOpeningCashLabel1 As System.Windows.Forms.Label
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZReportFrm))
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZPOSReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MOPSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MOPBankSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MOPCreditSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MOPEmployeeSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionSingleTBLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserAcc2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportTittleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserAcc2TableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter()
        Me.ZPOSReportTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ZPOSReportTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.FillByBranchUserDateToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ZBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ZBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ZUserToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ZUserToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ZdateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ZdateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByBranchUserDateToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.FillByBranchUserShiftDateToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSUserToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSUserToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSShiftToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSShiftToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByBranchUserShiftDateToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.reportgeneratedtime = New System.Windows.Forms.DateTimePicker()
        Me.SummaryBTN = New System.Windows.Forms.Button()
        Me.generatedatpicker = New System.Windows.Forms.DateTimePicker()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.ReportTittleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReDesignTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadTemplatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FillByBranchUserDateEqToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ZBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ZBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ZUserToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ZUserToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ZdateToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ZdateToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByBranchUserDateEqToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.MOPSummaryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.MOPSummaryTableAdapter()
        Me.MOPBankSummaryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.MOPBankSummaryTableAdapter()
        Me.MOPCreditSummaryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.MOPCreditSummaryTableAdapter()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.FillByDateRangeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ZdateToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ZdateToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.Zdate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Zdate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByDateRangeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SearchBtn = New System.Windows.Forms.Button()
        Me.ToDT = New System.Windows.Forms.DateTimePicker()
        Me.FromDT = New System.Windows.Forms.DateTimePicker()
        Me.UserCmb = New System.Windows.Forms.ComboBox()
        Me.BranchCombo = New System.Windows.Forms.ComboBox()
        Me.ZPOSReportDataGridView = New System.Windows.Forms.DataGridView()
        Me.Zdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZUser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZShift = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZOpeningTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZClosingTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZCollectionSys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZCollectionCounted = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZVariations = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZOpeningSave = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZClosingSave = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.MOPEmployeeSummaryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZCollectionCountedLabel1 = New System.Windows.Forms.Label()
        Me.ZCollectionSysLabel1 = New System.Windows.Forms.Label()
        Me.ZClosingTimeLabel1 = New System.Windows.Forms.Label()
        Me.ZOpeningTimeLabel1 = New System.Windows.Forms.Label()
        Me.ZBranchLabel1 = New System.Windows.Forms.Label()
        Me.ZShiftLabel1 = New System.Windows.Forms.Label()
        Me.ZUserLabel1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ZVariationsLabel1 = New System.Windows.Forms.Label()
        Me.ZClosingBankLabel2 = New System.Windows.Forms.Label()
        Me.ZClosingCashLabel2 = New System.Windows.Forms.Label()
        Me.ZNetBankLabel1 = New System.Windows.Forms.Label()
        Me.ZNetBankSalesLabel1 = New System.Windows.Forms.Label()
        Me.ZBankReturnLabel1 = New System.Windows.Forms.Label()
        Me.ZBankSalesLabel1 = New System.Windows.Forms.Label()
        Me.ZOpeningBankLabel2 = New System.Windows.Forms.Label()
        Me.ZNetCashLabel1 = New System.Windows.Forms.Label()
        Me.ZNetCashSalesLabel1 = New System.Windows.Forms.Label()
        Me.ZCashReturnLabel1 = New System.Windows.Forms.Label()
        Me.ZCashSalesLabel1 = New System.Windows.Forms.Label()
        Me.ZOpeningCashLabel2 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TransactionSingleTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.MSDateTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSMOPCashAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSMOPBankAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSMOPCreditAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.MOPSummaryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MOPSalesRtn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.MOPBankSummaryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.MOPCreditSummaryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.pvtemplagridbtn = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoreTemplate = New System.Windows.Forms.LinkLabel()
        Me.templates = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.AllCheck = New System.Windows.Forms.CheckBox()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.MOPEmployeeSummaryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.MOPEmployeeSummaryTableAdapter()
        Me.ZIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZShiftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZOpeningCashDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZOpeningBankDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZOpeningSaveDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZClosingCashDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZClosingBankDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZClosingSaveDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZCashSalesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZCashReturnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZNetCashSalesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZNetCashDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZBankSalesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZBankReturnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZNetBankSalesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZNetBankDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZCollectionSysDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZCollectionCountedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZVariationsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZBranchDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZOpeningTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZClosingTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZClosingdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label25 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        ZNetCashLabel = New System.Windows.Forms.Label()
        ZNetCashSalesLabel = New System.Windows.Forms.Label()
        ZCashReturnLabel = New System.Windows.Forms.Label()
        ZCashSalesLabel = New System.Windows.Forms.Label()
        ZOpeningCashLabel1 = New System.Windows.Forms.Label()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZPOSReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPBankSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPCreditSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPEmployeeSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByBranchUserDateToolStrip.SuspendLayout()
        Me.FillByBranchUserShiftDateToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.FillByBranchUserDateEqToolStrip.SuspendLayout()
        Me.FillByDateRangeToolStrip.SuspendLayout()
        CType(Me.ZPOSReportDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.MOPEmployeeSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.MOPSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.MOPBankSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.MOPCreditSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label25
        '
        Label25.BackColor = System.Drawing.Color.Gainsboro
        Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label25.Location = New System.Drawing.Point(96, 130)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(103, 20)
        Label25.TabIndex = 65
        Label25.Text = "Closing Time"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Label26.BackColor = System.Drawing.Color.Gainsboro
        Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label26.Location = New System.Drawing.Point(96, 106)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(103, 20)
        Label26.TabIndex = 64
        Label26.Text = "Opening Time"
        Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Label24.BackColor = System.Drawing.Color.Gainsboro
        Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label24.Location = New System.Drawing.Point(96, 82)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(103, 20)
        Label24.TabIndex = 63
        Label24.Text = "Branch"
        Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Label23.BackColor = System.Drawing.Color.Gainsboro
        Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label23.Location = New System.Drawing.Point(96, 58)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(103, 20)
        Label23.TabIndex = 62
        Label23.Text = "Shift"
        Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Label22.BackColor = System.Drawing.Color.Gainsboro
        Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.Location = New System.Drawing.Point(96, 34)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(103, 20)
        Label22.TabIndex = 61
        Label22.Text = "User"
        Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Label18.BackColor = System.Drawing.Color.Gainsboro
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.Location = New System.Drawing.Point(399, 323)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(119, 20)
        Label18.TabIndex = 54
        Label18.Text = "Total"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Label19.BackColor = System.Drawing.Color.Gainsboro
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.Location = New System.Drawing.Point(175, 343)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(93, 20)
        Label19.TabIndex = 53
        Label19.Text = "Counted Bank"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Label20.BackColor = System.Drawing.Color.Gainsboro
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.Location = New System.Drawing.Point(175, 323)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(93, 20)
        Label20.TabIndex = 52
        Label20.Text = "Counted Cash"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Label16.BackColor = System.Drawing.Color.Gainsboro
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.Location = New System.Drawing.Point(175, 300)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(153, 20)
        Label16.TabIndex = 50
        Label16.Text = "Total (Cash + Bank)"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Label5.BackColor = System.Drawing.Color.Gainsboro
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(354, 260)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(93, 20)
        Label5.TabIndex = 44
        Label5.Text = "Total Bank"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Label6.BackColor = System.Drawing.Color.Gainsboro
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Label6.Location = New System.Drawing.Point(488, 216)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(113, 20)
        Label6.TabIndex = 43
        Label6.Text = "Net Sales"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Label7.BackColor = System.Drawing.Color.Gainsboro
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label7.Location = New System.Drawing.Point(354, 236)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(61, 20)
        Label7.TabIndex = 42
        Label7.Text = "Return"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.BackColor = System.Drawing.Color.Gainsboro
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label8.Location = New System.Drawing.Point(354, 216)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(61, 20)
        Label8.TabIndex = 41
        Label8.Text = "Sales"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Label9.BackColor = System.Drawing.Color.Gainsboro
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(354, 191)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(93, 20)
        Label9.TabIndex = 40
        Label9.Text = "Opening"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZNetCashLabel
        '
        ZNetCashLabel.BackColor = System.Drawing.Color.Gainsboro
        ZNetCashLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ZNetCashLabel.Location = New System.Drawing.Point(95, 259)
        ZNetCashLabel.Name = "ZNetCashLabel"
        ZNetCashLabel.Size = New System.Drawing.Size(93, 20)
        ZNetCashLabel.TabIndex = 9
        ZNetCashLabel.Text = "Total Cash"
        ZNetCashLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZNetCashSalesLabel
        '
        ZNetCashSalesLabel.BackColor = System.Drawing.Color.Gainsboro
        ZNetCashSalesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ZNetCashSalesLabel.Location = New System.Drawing.Point(228, 215)
        ZNetCashSalesLabel.Name = "ZNetCashSalesLabel"
        ZNetCashSalesLabel.Size = New System.Drawing.Size(113, 20)
        ZNetCashSalesLabel.TabIndex = 6
        ZNetCashSalesLabel.Text = "Net Sales"
        ZNetCashSalesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZCashReturnLabel
        '
        ZCashReturnLabel.BackColor = System.Drawing.Color.Gainsboro
        ZCashReturnLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ZCashReturnLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ZCashReturnLabel.Location = New System.Drawing.Point(95, 235)
        ZCashReturnLabel.Name = "ZCashReturnLabel"
        ZCashReturnLabel.Size = New System.Drawing.Size(60, 20)
        ZCashReturnLabel.TabIndex = 4
        ZCashReturnLabel.Text = "Return"
        ZCashReturnLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZCashSalesLabel
        '
        ZCashSalesLabel.BackColor = System.Drawing.Color.Gainsboro
        ZCashSalesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ZCashSalesLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ZCashSalesLabel.Location = New System.Drawing.Point(95, 215)
        ZCashSalesLabel.Name = "ZCashSalesLabel"
        ZCashSalesLabel.Size = New System.Drawing.Size(60, 20)
        ZCashSalesLabel.TabIndex = 2
        ZCashSalesLabel.Text = "Sales"
        ZCashSalesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZOpeningCashLabel1
        '
        ZOpeningCashLabel1.BackColor = System.Drawing.Color.Gainsboro
        ZOpeningCashLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ZOpeningCashLabel1.Location = New System.Drawing.Point(95, 191)
        ZOpeningCashLabel1.Name = "ZOpeningCashLabel1"
        ZOpeningCashLabel1.Size = New System.Drawing.Size(93, 20)
        ZOpeningCashLabel1.TabIndex = 0
        ZOpeningCashLabel1.Text = "Opening"
        ZOpeningCashLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ZPOSReportBindingSource
        '
        Me.ZPOSReportBindingSource.DataMember = "ZPOSReport"
        Me.ZPOSReportBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'MOPSummaryBindingSource
        '
        Me.MOPSummaryBindingSource.DataMember = "MOPSummary"
        Me.MOPSummaryBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'MOPBankSummaryBindingSource
        '
        Me.MOPBankSummaryBindingSource.DataMember = "MOPBankSummary"
        Me.MOPBankSummaryBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'MOPCreditSummaryBindingSource
        '
        Me.MOPCreditSummaryBindingSource.DataMember = "MOPCreditSummary"
        Me.MOPCreditSummaryBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'MOPEmployeeSummaryBindingSource
        '
        Me.MOPEmployeeSummaryBindingSource.DataMember = "MOPEmployeeSummary"
        Me.MOPEmployeeSummaryBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionSingleTBLBindingSource1
        '
        Me.TransactionSingleTBLBindingSource1.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'UserAcc2BindingSource
        '
        Me.UserAcc2BindingSource.DataMember = "UserAcc2"
        Me.UserAcc2BindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ReportTittleDataGridView
        '
        Me.ReportTittleDataGridView.AllowUserToAddRows = False
        Me.ReportTittleDataGridView.AllowUserToDeleteRows = False
        Me.ReportTittleDataGridView.AutoGenerateColumns = False
        Me.ReportTittleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReportTittleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46})
        Me.ReportTittleDataGridView.DataSource = Me.ReportTittleBindingSource
        Me.ReportTittleDataGridView.Location = New System.Drawing.Point(38, 196)
        Me.ReportTittleDataGridView.Name = "ReportTittleDataGridView"
        Me.ReportTittleDataGridView.ReadOnly = True
        Me.ReportTittleDataGridView.Size = New System.Drawing.Size(554, 85)
        Me.ReportTittleDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "RptID"
        Me.DataGridViewTextBoxColumn41.HeaderText = "RptID"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "RptBranch"
        Me.DataGridViewTextBoxColumn42.HeaderText = "RptBranch"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "RptTittle"
        Me.DataGridViewTextBoxColumn43.HeaderText = "RptTittle"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "RptDateFrmAndTo"
        Me.DataGridViewTextBoxColumn44.HeaderText = "RptDateFrmAndTo"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "ReportGeneratedAt"
        Me.DataGridViewTextBoxColumn45.HeaderText = "ReportGeneratedAt"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "OpeningBalance"
        Me.DataGridViewTextBoxColumn46.HeaderText = "OpeningBalance"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'CompanyTBLDataGridView
        '
        Me.CompanyTBLDataGridView.AllowUserToAddRows = False
        Me.CompanyTBLDataGridView.AllowUserToDeleteRows = False
        Me.CompanyTBLDataGridView.AutoGenerateColumns = False
        Me.CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CompanyTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40})
        Me.CompanyTBLDataGridView.DataSource = Me.CompanyTBLBindingSource
        Me.CompanyTBLDataGridView.Location = New System.Drawing.Point(38, 30)
        Me.CompanyTBLDataGridView.Name = "CompanyTBLDataGridView"
        Me.CompanyTBLDataGridView.ReadOnly = True
        Me.CompanyTBLDataGridView.Size = New System.Drawing.Size(300, 151)
        Me.CompanyTBLDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ComID"
        Me.DataGridViewTextBoxColumn12.HeaderText = "ComID"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ComName"
        Me.DataGridViewTextBoxColumn13.HeaderText = "ComName"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ComTaxNo"
        Me.DataGridViewTextBoxColumn14.HeaderText = "ComTaxNo"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ComCountry"
        Me.DataGridViewTextBoxColumn15.HeaderText = "ComCountry"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ComState"
        Me.DataGridViewTextBoxColumn16.HeaderText = "ComState"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ComAddress"
        Me.DataGridViewTextBoxColumn17.HeaderText = "ComAddress"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "ComLogo"
        Me.DataGridViewImageColumn1.HeaderText = "ComLogo"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn18.HeaderText = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ComMajorCur"
        Me.DataGridViewTextBoxColumn19.HeaderText = "ComMajorCur"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ComMinorCur"
        Me.DataGridViewTextBoxColumn20.HeaderText = "ComMinorCur"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ComSymbol"
        Me.DataGridViewTextBoxColumn21.HeaderText = "ComSymbol"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn22.HeaderText = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn23.HeaderText = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn24.HeaderText = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ComBranch"
        Me.DataGridViewTextBoxColumn25.HeaderText = "ComBranch"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "ComTaxType"
        Me.DataGridViewTextBoxColumn27.HeaderText = "ComTaxType"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "ComStockCalculationMode"
        Me.DataGridViewTextBoxColumn29.HeaderText = "ComStockCalculationMode"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "ComBatchWiseCosting"
        Me.DataGridViewTextBoxColumn31.HeaderText = "ComBatchWiseCosting"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "ComTransactionQRcode"
        Me.DataGridViewTextBoxColumn33.HeaderText = "ComTransactionQRcode"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "DutyAndTaxesPosting"
        Me.DataGridViewTextBoxColumn35.HeaderText = "DutyAndTaxesPosting"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "CompContactNo"
        Me.DataGridViewTextBoxColumn36.HeaderText = "CompContactNo"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "CompEmail"
        Me.DataGridViewTextBoxColumn37.HeaderText = "CompEmail"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "CompLocation"
        Me.DataGridViewTextBoxColumn38.HeaderText = "CompLocation"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "CompBasicSettings"
        Me.DataGridViewTextBoxColumn39.HeaderText = "CompBasicSettings"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "CompNHRA"
        Me.DataGridViewTextBoxColumn40.HeaderText = "CompNHRA"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'UserAcc2TableAdapter
        '
        Me.UserAcc2TableAdapter.ClearBeforeFill = True
        '
        'ZPOSReportTableAdapter
        '
        Me.ZPOSReportTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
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
        Me.TableAdapterManager.SummarisedTraItmRptTableAdapter = Nothing
        Me.TableAdapterManager.SummariseSingleRptTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
        Me.TableAdapterManager.TradingAccountTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Me.UserAcc2TableAdapter
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Me.ZPOSReportTableAdapter
        '
        'FillByBranchUserDateToolStrip
        '
        Me.FillByBranchUserDateToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZBranchToolStripLabel, Me.ZBranchToolStripTextBox, Me.ZUserToolStripLabel, Me.ZUserToolStripTextBox, Me.ZdateToolStripLabel, Me.ZdateToolStripTextBox, Me.FillByBranchUserDateToolStripButton})
        Me.FillByBranchUserDateToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByBranchUserDateToolStrip.Name = "FillByBranchUserDateToolStrip"
        Me.FillByBranchUserDateToolStrip.Size = New System.Drawing.Size(1273, 25)
        Me.FillByBranchUserDateToolStrip.TabIndex = 39
        Me.FillByBranchUserDateToolStrip.Text = "FillByBranchUserDateToolStrip"
        Me.FillByBranchUserDateToolStrip.Visible = False
        '
        'ZBranchToolStripLabel
        '
        Me.ZBranchToolStripLabel.Name = "ZBranchToolStripLabel"
        Me.ZBranchToolStripLabel.Size = New System.Drawing.Size(54, 22)
        Me.ZBranchToolStripLabel.Text = "ZBranch:"
        '
        'ZBranchToolStripTextBox
        '
        Me.ZBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ZBranchToolStripTextBox.Name = "ZBranchToolStripTextBox"
        Me.ZBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ZUserToolStripLabel
        '
        Me.ZUserToolStripLabel.Name = "ZUserToolStripLabel"
        Me.ZUserToolStripLabel.Size = New System.Drawing.Size(40, 22)
        Me.ZUserToolStripLabel.Text = "ZUser:"
        '
        'ZUserToolStripTextBox
        '
        Me.ZUserToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ZUserToolStripTextBox.Name = "ZUserToolStripTextBox"
        Me.ZUserToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ZdateToolStripLabel
        '
        Me.ZdateToolStripLabel.Name = "ZdateToolStripLabel"
        Me.ZdateToolStripLabel.Size = New System.Drawing.Size(40, 22)
        Me.ZdateToolStripLabel.Text = "Zdate:"
        '
        'ZdateToolStripTextBox
        '
        Me.ZdateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ZdateToolStripTextBox.Name = "ZdateToolStripTextBox"
        Me.ZdateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByBranchUserDateToolStripButton
        '
        Me.FillByBranchUserDateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByBranchUserDateToolStripButton.Name = "FillByBranchUserDateToolStripButton"
        Me.FillByBranchUserDateToolStripButton.Size = New System.Drawing.Size(123, 22)
        Me.FillByBranchUserDateToolStripButton.Text = "FillByBranchUserDate"
        '
        'TransactionSingleTBLTableAdapter
        '
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
        '
        'FillByBranchUserShiftDateToolStrip
        '
        Me.FillByBranchUserShiftDateToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel, Me.MSBranchToolStripTextBox, Me.MSUserToolStripLabel, Me.MSUserToolStripTextBox, Me.MSShiftToolStripLabel, Me.MSShiftToolStripTextBox, Me.MSDateToolStripLabel, Me.MSDateToolStripTextBox, Me.MSDate2ToolStripLabel, Me.MSDate2ToolStripTextBox, Me.FillByBranchUserShiftDateToolStripButton})
        Me.FillByBranchUserShiftDateToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByBranchUserShiftDateToolStrip.Name = "FillByBranchUserShiftDateToolStrip"
        Me.FillByBranchUserShiftDateToolStrip.Size = New System.Drawing.Size(950, 25)
        Me.FillByBranchUserShiftDateToolStrip.TabIndex = 40
        Me.FillByBranchUserShiftDateToolStrip.Text = "FillByBranchUserShiftDateToolStrip"
        Me.FillByBranchUserShiftDateToolStrip.Visible = False
        '
        'MSBranchToolStripLabel
        '
        Me.MSBranchToolStripLabel.Name = "MSBranchToolStripLabel"
        Me.MSBranchToolStripLabel.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel.Text = "MSBranch:"
        '
        'MSBranchToolStripTextBox
        '
        Me.MSBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox.Name = "MSBranchToolStripTextBox"
        Me.MSBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSUserToolStripLabel
        '
        Me.MSUserToolStripLabel.Name = "MSUserToolStripLabel"
        Me.MSUserToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.MSUserToolStripLabel.Text = "MSUser:"
        '
        'MSUserToolStripTextBox
        '
        Me.MSUserToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSUserToolStripTextBox.Name = "MSUserToolStripTextBox"
        Me.MSUserToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSShiftToolStripLabel
        '
        Me.MSShiftToolStripLabel.Name = "MSShiftToolStripLabel"
        Me.MSShiftToolStripLabel.Size = New System.Drawing.Size(51, 22)
        Me.MSShiftToolStripLabel.Text = "MSShift:"
        '
        'MSShiftToolStripTextBox
        '
        Me.MSShiftToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSShiftToolStripTextBox.Name = "MSShiftToolStripTextBox"
        Me.MSShiftToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSDateToolStripLabel
        '
        Me.MSDateToolStripLabel.Name = "MSDateToolStripLabel"
        Me.MSDateToolStripLabel.Size = New System.Drawing.Size(51, 22)
        Me.MSDateToolStripLabel.Text = "MSDate:"
        '
        'MSDateToolStripTextBox
        '
        Me.MSDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSDateToolStripTextBox.Name = "MSDateToolStripTextBox"
        Me.MSDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSDate2ToolStripLabel
        '
        Me.MSDate2ToolStripLabel.Name = "MSDate2ToolStripLabel"
        Me.MSDate2ToolStripLabel.Size = New System.Drawing.Size(57, 22)
        Me.MSDate2ToolStripLabel.Text = "MSDate2:"
        '
        'MSDate2ToolStripTextBox
        '
        Me.MSDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSDate2ToolStripTextBox.Name = "MSDate2ToolStripTextBox"
        Me.MSDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByBranchUserShiftDateToolStripButton
        '
        Me.FillByBranchUserShiftDateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByBranchUserShiftDateToolStripButton.Name = "FillByBranchUserShiftDateToolStripButton"
        Me.FillByBranchUserShiftDateToolStripButton.Size = New System.Drawing.Size(147, 22)
        Me.FillByBranchUserShiftDateToolStripButton.Text = "FillByBranchUserShiftDate"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.Panel11)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1228, 35)
        Me.Panel1.TabIndex = 393
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.reportgeneratedtime)
        Me.Panel11.Controls.Add(Me.SummaryBTN)
        Me.Panel11.Controls.Add(Me.generatedatpicker)
        Me.Panel11.Controls.Add(Me.ReportTittleDataGridView)
        Me.Panel11.Controls.Add(Me.CompanyTBLDataGridView)
        Me.Panel11.Location = New System.Drawing.Point(963, 12)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(16, 19)
        Me.Panel11.TabIndex = 3
        '
        'reportgeneratedtime
        '
        Me.reportgeneratedtime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.reportgeneratedtime.Location = New System.Drawing.Point(47, 351)
        Me.reportgeneratedtime.Name = "reportgeneratedtime"
        Me.reportgeneratedtime.Size = New System.Drawing.Size(112, 20)
        Me.reportgeneratedtime.TabIndex = 380
        '
        'SummaryBTN
        '
        Me.SummaryBTN.Location = New System.Drawing.Point(53, 6)
        Me.SummaryBTN.Name = "SummaryBTN"
        Me.SummaryBTN.Size = New System.Drawing.Size(106, 38)
        Me.SummaryBTN.TabIndex = 3
        Me.SummaryBTN.Text = "Summary"
        Me.SummaryBTN.UseVisualStyleBackColor = True
        '
        'generatedatpicker
        '
        Me.generatedatpicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.generatedatpicker.Location = New System.Drawing.Point(47, 325)
        Me.generatedatpicker.Name = "generatedatpicker"
        Me.generatedatpicker.Size = New System.Drawing.Size(112, 20)
        Me.generatedatpicker.TabIndex = 379
        '
        'Label27
        '
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(0, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(202, 35)
        Me.Label27.TabIndex = 394
        Me.Label27.Text = "  Tenders Z - Report"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.CloseBtn)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel10.Location = New System.Drawing.Point(1132, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(96, 35)
        Me.Panel10.TabIndex = 393
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.Color.Teal
        Me.CloseBtn.Dock = System.Windows.Forms.DockStyle.Right
        Me.CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CloseBtn.FlatAppearance.BorderSize = 0
        Me.CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseBtn.ForeColor = System.Drawing.Color.White
        Me.CloseBtn.Location = New System.Drawing.Point(12, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(84, 35)
        Me.CloseBtn.TabIndex = 392
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        '
        'ReportTittleTableAdapter
        '
        Me.ReportTittleTableAdapter.ClearBeforeFill = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReDesignTemplateToolStripMenuItem, Me.CopyTemplateToolStripMenuItem, Me.DeleteTemplateToolStripMenuItem, Me.RefreshTemplateToolStripMenuItem, Me.DownloadTemplatesToolStripMenuItem, Me.ImportTemplateToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(185, 136)
        '
        'ReDesignTemplateToolStripMenuItem
        '
        Me.ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem"
        Me.ReDesignTemplateToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ReDesignTemplateToolStripMenuItem.Text = "Re-Design Template"
        '
        'CopyTemplateToolStripMenuItem
        '
        Me.CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem"
        Me.CopyTemplateToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CopyTemplateToolStripMenuItem.Text = "Copy Template"
        '
        'DeleteTemplateToolStripMenuItem
        '
        Me.DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem"
        Me.DeleteTemplateToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.DeleteTemplateToolStripMenuItem.Text = "Delete Template"
        '
        'RefreshTemplateToolStripMenuItem
        '
        Me.RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem"
        Me.RefreshTemplateToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.RefreshTemplateToolStripMenuItem.Text = "Refresh Template"
        '
        'DownloadTemplatesToolStripMenuItem
        '
        Me.DownloadTemplatesToolStripMenuItem.Name = "DownloadTemplatesToolStripMenuItem"
        Me.DownloadTemplatesToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.DownloadTemplatesToolStripMenuItem.Text = "Download Templates"
        '
        'ImportTemplateToolStripMenuItem
        '
        Me.ImportTemplateToolStripMenuItem.Name = "ImportTemplateToolStripMenuItem"
        Me.ImportTemplateToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ImportTemplateToolStripMenuItem.Text = "Import Template"
        '
        'FillByBranchUserDateEqToolStrip
        '
        Me.FillByBranchUserDateEqToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZBranchToolStripLabel1, Me.ZBranchToolStripTextBox1, Me.ZUserToolStripLabel1, Me.ZUserToolStripTextBox1, Me.ZdateToolStripLabel1, Me.ZdateToolStripTextBox1, Me.FillByBranchUserDateEqToolStripButton})
        Me.FillByBranchUserDateEqToolStrip.Location = New System.Drawing.Point(0, 56)
        Me.FillByBranchUserDateEqToolStrip.Name = "FillByBranchUserDateEqToolStrip"
        Me.FillByBranchUserDateEqToolStrip.Size = New System.Drawing.Size(1273, 25)
        Me.FillByBranchUserDateEqToolStrip.TabIndex = 395
        Me.FillByBranchUserDateEqToolStrip.Text = "FillByBranchUserDateEqToolStrip"
        Me.FillByBranchUserDateEqToolStrip.Visible = False
        '
        'ZBranchToolStripLabel1
        '
        Me.ZBranchToolStripLabel1.Name = "ZBranchToolStripLabel1"
        Me.ZBranchToolStripLabel1.Size = New System.Drawing.Size(54, 22)
        Me.ZBranchToolStripLabel1.Text = "ZBranch:"
        '
        'ZBranchToolStripTextBox1
        '
        Me.ZBranchToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ZBranchToolStripTextBox1.Name = "ZBranchToolStripTextBox1"
        Me.ZBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'ZUserToolStripLabel1
        '
        Me.ZUserToolStripLabel1.Name = "ZUserToolStripLabel1"
        Me.ZUserToolStripLabel1.Size = New System.Drawing.Size(40, 22)
        Me.ZUserToolStripLabel1.Text = "ZUser:"
        '
        'ZUserToolStripTextBox1
        '
        Me.ZUserToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ZUserToolStripTextBox1.Name = "ZUserToolStripTextBox1"
        Me.ZUserToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'ZdateToolStripLabel1
        '
        Me.ZdateToolStripLabel1.Name = "ZdateToolStripLabel1"
        Me.ZdateToolStripLabel1.Size = New System.Drawing.Size(40, 22)
        Me.ZdateToolStripLabel1.Text = "Zdate:"
        '
        'ZdateToolStripTextBox1
        '
        Me.ZdateToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ZdateToolStripTextBox1.Name = "ZdateToolStripTextBox1"
        Me.ZdateToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByBranchUserDateEqToolStripButton
        '
        Me.FillByBranchUserDateEqToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByBranchUserDateEqToolStripButton.Name = "FillByBranchUserDateEqToolStripButton"
        Me.FillByBranchUserDateEqToolStripButton.Size = New System.Drawing.Size(136, 22)
        Me.FillByBranchUserDateEqToolStripButton.Text = "FillByBranchUserDateEq"
        '
        'MOPSummaryTableAdapter
        '
        Me.MOPSummaryTableAdapter.ClearBeforeFill = True
        '
        'MOPBankSummaryTableAdapter
        '
        Me.MOPBankSummaryTableAdapter.ClearBeforeFill = True
        '
        'MOPCreditSummaryTableAdapter
        '
        Me.MOPCreditSummaryTableAdapter.ClearBeforeFill = True
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'FillByDateRangeToolStrip
        '
        Me.FillByDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZdateToolStripLabel2, Me.ZdateToolStripTextBox2, Me.Zdate2ToolStripLabel, Me.Zdate2ToolStripTextBox, Me.FillByDateRangeToolStripButton})
        Me.FillByDateRangeToolStrip.Location = New System.Drawing.Point(0, 56)
        Me.FillByDateRangeToolStrip.Name = "FillByDateRangeToolStrip"
        Me.FillByDateRangeToolStrip.Size = New System.Drawing.Size(1273, 25)
        Me.FillByDateRangeToolStrip.TabIndex = 396
        Me.FillByDateRangeToolStrip.Text = "FillByDateRangeToolStrip"
        Me.FillByDateRangeToolStrip.Visible = False
        '
        'ZdateToolStripLabel2
        '
        Me.ZdateToolStripLabel2.Name = "ZdateToolStripLabel2"
        Me.ZdateToolStripLabel2.Size = New System.Drawing.Size(40, 22)
        Me.ZdateToolStripLabel2.Text = "Zdate:"
        '
        'ZdateToolStripTextBox2
        '
        Me.ZdateToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ZdateToolStripTextBox2.Name = "ZdateToolStripTextBox2"
        Me.ZdateToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'Zdate2ToolStripLabel
        '
        Me.Zdate2ToolStripLabel.Name = "Zdate2ToolStripLabel"
        Me.Zdate2ToolStripLabel.Size = New System.Drawing.Size(46, 22)
        Me.Zdate2ToolStripLabel.Text = "Zdate2:"
        '
        'Zdate2ToolStripTextBox
        '
        Me.Zdate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Zdate2ToolStripTextBox.Name = "Zdate2ToolStripTextBox"
        Me.Zdate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByDateRangeToolStripButton
        '
        Me.FillByDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByDateRangeToolStripButton.Name = "FillByDateRangeToolStripButton"
        Me.FillByDateRangeToolStripButton.Size = New System.Drawing.Size(96, 22)
        Me.FillByDateRangeToolStripButton.Text = "FillByDateRange"
        '
        'SearchBtn
        '
        Me.SearchBtn.BackColor = System.Drawing.Color.Teal
        Me.SearchBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SearchBtn.FlatAppearance.BorderSize = 0
        Me.SearchBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SearchBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SearchBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchBtn.ForeColor = System.Drawing.Color.White
        Me.SearchBtn.Location = New System.Drawing.Point(55, 106)
        Me.SearchBtn.Name = "SearchBtn"
        Me.SearchBtn.Size = New System.Drawing.Size(359, 32)
        Me.SearchBtn.TabIndex = 461
        Me.SearchBtn.Text = "Serch"
        Me.SearchBtn.UseVisualStyleBackColor = False
        '
        'ToDT
        '
        Me.ToDT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ToDT.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ToDT.Location = New System.Drawing.Point(293, 78)
        Me.ToDT.Name = "ToDT"
        Me.ToDT.Size = New System.Drawing.Size(121, 22)
        Me.ToDT.TabIndex = 460
        '
        'FromDT
        '
        Me.FromDT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromDT.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FromDT.Location = New System.Drawing.Point(148, 78)
        Me.FromDT.Name = "FromDT"
        Me.FromDT.Size = New System.Drawing.Size(116, 22)
        Me.FromDT.TabIndex = 459
        '
        'UserCmb
        '
        Me.UserCmb.DataSource = Me.UserAcc2BindingSource
        Me.UserCmb.DisplayMember = "UserName"
        Me.UserCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.UserCmb.FormattingEnabled = True
        Me.UserCmb.Location = New System.Drawing.Point(148, 49)
        Me.UserCmb.Name = "UserCmb"
        Me.UserCmb.Size = New System.Drawing.Size(266, 23)
        Me.UserCmb.TabIndex = 458
        '
        'BranchCombo
        '
        Me.BranchCombo.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCombo.DisplayMember = "BranchName"
        Me.BranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchCombo.FormattingEnabled = True
        Me.BranchCombo.Location = New System.Drawing.Point(148, 20)
        Me.BranchCombo.Name = "BranchCombo"
        Me.BranchCombo.Size = New System.Drawing.Size(266, 23)
        Me.BranchCombo.TabIndex = 457
        '
        'ZPOSReportDataGridView
        '
        Me.ZPOSReportDataGridView.AllowUserToAddRows = False
        Me.ZPOSReportDataGridView.AllowUserToDeleteRows = False
        Me.ZPOSReportDataGridView.AutoGenerateColumns = False
        Me.ZPOSReportDataGridView.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ZPOSReportDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ZPOSReportDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ZPOSReportDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ZPOSReportDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Zdate, Me.ZUser, Me.ZShift, Me.ZBranch, Me.ZOpeningTime, Me.ZClosingTime, Me.ZCollectionSys, Me.ZCollectionCounted, Me.ZVariations, Me.ZOpeningSave, Me.ZClosingSave, Me.ZIDDataGridViewTextBoxColumn, Me.ZdateDataGridViewTextBoxColumn, Me.ZUserDataGridViewTextBoxColumn, Me.ZShiftDataGridViewTextBoxColumn, Me.ZOpeningCashDataGridViewTextBoxColumn, Me.ZOpeningBankDataGridViewTextBoxColumn, Me.ZOpeningSaveDataGridViewTextBoxColumn, Me.ZClosingCashDataGridViewTextBoxColumn, Me.ZClosingBankDataGridViewTextBoxColumn, Me.ZClosingSaveDataGridViewTextBoxColumn, Me.ZCashSalesDataGridViewTextBoxColumn, Me.ZCashReturnDataGridViewTextBoxColumn, Me.ZNetCashSalesDataGridViewTextBoxColumn, Me.ZNetCashDataGridViewTextBoxColumn, Me.ZBankSalesDataGridViewTextBoxColumn, Me.ZBankReturnDataGridViewTextBoxColumn, Me.ZNetBankSalesDataGridViewTextBoxColumn, Me.ZNetBankDataGridViewTextBoxColumn, Me.ZCollectionSysDataGridViewTextBoxColumn, Me.ZCollectionCountedDataGridViewTextBoxColumn, Me.ZVariationsDataGridViewTextBoxColumn, Me.ZBranchDataGridViewTextBoxColumn, Me.ZOpeningTimeDataGridViewTextBoxColumn, Me.ZClosingTimeDataGridViewTextBoxColumn, Me.ZClosingdateDataGridViewTextBoxColumn})
        Me.ZPOSReportDataGridView.DataSource = Me.ZPOSReportBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ZPOSReportDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.ZPOSReportDataGridView.Location = New System.Drawing.Point(14, 155)
        Me.ZPOSReportDataGridView.Name = "ZPOSReportDataGridView"
        Me.ZPOSReportDataGridView.ReadOnly = True
        Me.ZPOSReportDataGridView.RowHeadersVisible = False
        Me.ZPOSReportDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ZPOSReportDataGridView.Size = New System.Drawing.Size(459, 442)
        Me.ZPOSReportDataGridView.TabIndex = 462
        '
        'Zdate
        '
        Me.Zdate.DataPropertyName = "Zdate"
        Me.Zdate.HeaderText = "Date"
        Me.Zdate.Name = "Zdate"
        Me.Zdate.ReadOnly = True
        Me.Zdate.Width = 80
        '
        'ZUser
        '
        Me.ZUser.DataPropertyName = "ZUser"
        Me.ZUser.HeaderText = "User"
        Me.ZUser.Name = "ZUser"
        Me.ZUser.ReadOnly = True
        Me.ZUser.Width = 70
        '
        'ZShift
        '
        Me.ZShift.DataPropertyName = "ZShift"
        Me.ZShift.HeaderText = "Shift"
        Me.ZShift.Name = "ZShift"
        Me.ZShift.ReadOnly = True
        Me.ZShift.Width = 50
        '
        'ZBranch
        '
        Me.ZBranch.DataPropertyName = "ZBranch"
        Me.ZBranch.HeaderText = "Branch"
        Me.ZBranch.Name = "ZBranch"
        Me.ZBranch.ReadOnly = True
        Me.ZBranch.Width = 80
        '
        'ZOpeningTime
        '
        Me.ZOpeningTime.DataPropertyName = "ZOpeningTime"
        Me.ZOpeningTime.HeaderText = "Opening"
        Me.ZOpeningTime.Name = "ZOpeningTime"
        Me.ZOpeningTime.ReadOnly = True
        '
        'ZClosingTime
        '
        Me.ZClosingTime.DataPropertyName = "ZClosingTime"
        Me.ZClosingTime.HeaderText = "Closing"
        Me.ZClosingTime.Name = "ZClosingTime"
        Me.ZClosingTime.ReadOnly = True
        '
        'ZCollectionSys
        '
        Me.ZCollectionSys.DataPropertyName = "ZCollectionSys"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N3"
        Me.ZCollectionSys.DefaultCellStyle = DataGridViewCellStyle2
        Me.ZCollectionSys.HeaderText = "Collection"
        Me.ZCollectionSys.Name = "ZCollectionSys"
        Me.ZCollectionSys.ReadOnly = True
        '
        'ZCollectionCounted
        '
        Me.ZCollectionCounted.DataPropertyName = "ZCollectionCounted"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N3"
        Me.ZCollectionCounted.DefaultCellStyle = DataGridViewCellStyle3
        Me.ZCollectionCounted.HeaderText = "Counted"
        Me.ZCollectionCounted.Name = "ZCollectionCounted"
        Me.ZCollectionCounted.ReadOnly = True
        '
        'ZVariations
        '
        Me.ZVariations.DataPropertyName = "ZVariations"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N3"
        Me.ZVariations.DefaultCellStyle = DataGridViewCellStyle4
        Me.ZVariations.HeaderText = "Variations"
        Me.ZVariations.Name = "ZVariations"
        Me.ZVariations.ReadOnly = True
        '
        'ZOpeningSave
        '
        Me.ZOpeningSave.DataPropertyName = "ZOpeningSave"
        Me.ZOpeningSave.HeaderText = "Tender Open"
        Me.ZOpeningSave.Name = "ZOpeningSave"
        Me.ZOpeningSave.ReadOnly = True
        '
        'ZClosingSave
        '
        Me.ZClosingSave.DataPropertyName = "ZClosingSave"
        Me.ZClosingSave.HeaderText = "Tender Close"
        Me.ZClosingSave.Name = "ZClosingSave"
        Me.ZClosingSave.ReadOnly = True
        '
        'TabControl2
        '
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Location = New System.Drawing.Point(511, 47)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(710, 616)
        Me.TabControl2.TabIndex = 463
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(702, 587)
        Me.TabPage1.TabIndex = 5
        Me.TabPage1.Text = "SUMMARY"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.MOPEmployeeSummaryDataGridView)
        Me.Panel6.Controls.Add(Me.ZCollectionCountedLabel1)
        Me.Panel6.Controls.Add(Me.ZCollectionSysLabel1)
        Me.Panel6.Controls.Add(Label25)
        Me.Panel6.Controls.Add(Label26)
        Me.Panel6.Controls.Add(Label24)
        Me.Panel6.Controls.Add(Label23)
        Me.Panel6.Controls.Add(Label22)
        Me.Panel6.Controls.Add(Me.ZClosingTimeLabel1)
        Me.Panel6.Controls.Add(Me.ZOpeningTimeLabel1)
        Me.Panel6.Controls.Add(Me.ZBranchLabel1)
        Me.Panel6.Controls.Add(Me.ZShiftLabel1)
        Me.Panel6.Controls.Add(Me.ZUserLabel1)
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Label18)
        Me.Panel6.Controls.Add(Label19)
        Me.Panel6.Controls.Add(Label20)
        Me.Panel6.Controls.Add(Label16)
        Me.Panel6.Controls.Add(Label5)
        Me.Panel6.Controls.Add(Label6)
        Me.Panel6.Controls.Add(Label7)
        Me.Panel6.Controls.Add(Label8)
        Me.Panel6.Controls.Add(Label9)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.ZVariationsLabel1)
        Me.Panel6.Controls.Add(Me.ZClosingBankLabel2)
        Me.Panel6.Controls.Add(Me.ZClosingCashLabel2)
        Me.Panel6.Controls.Add(Me.ZNetBankLabel1)
        Me.Panel6.Controls.Add(Me.ZNetBankSalesLabel1)
        Me.Panel6.Controls.Add(Me.ZBankReturnLabel1)
        Me.Panel6.Controls.Add(Me.ZBankSalesLabel1)
        Me.Panel6.Controls.Add(Me.ZOpeningBankLabel2)
        Me.Panel6.Controls.Add(ZNetCashLabel)
        Me.Panel6.Controls.Add(Me.ZNetCashLabel1)
        Me.Panel6.Controls.Add(ZNetCashSalesLabel)
        Me.Panel6.Controls.Add(Me.ZNetCashSalesLabel1)
        Me.Panel6.Controls.Add(ZCashReturnLabel)
        Me.Panel6.Controls.Add(Me.ZCashReturnLabel1)
        Me.Panel6.Controls.Add(ZCashSalesLabel)
        Me.Panel6.Controls.Add(Me.ZCashSalesLabel1)
        Me.Panel6.Controls.Add(ZOpeningCashLabel1)
        Me.Panel6.Controls.Add(Me.ZOpeningCashLabel2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(696, 581)
        Me.Panel6.TabIndex = 3
        '
        'MOPEmployeeSummaryDataGridView
        '
        Me.MOPEmployeeSummaryDataGridView.AllowUserToAddRows = False
        Me.MOPEmployeeSummaryDataGridView.AllowUserToDeleteRows = False
        Me.MOPEmployeeSummaryDataGridView.AutoGenerateColumns = False
        Me.MOPEmployeeSummaryDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.MOPEmployeeSummaryDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MOPEmployeeSummaryDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.MOPEmployeeSummaryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MOPEmployeeSummaryDataGridView.ColumnHeadersVisible = False
        Me.MOPEmployeeSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn50})
        Me.MOPEmployeeSummaryDataGridView.DataSource = Me.MOPEmployeeSummaryBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MOPEmployeeSummaryDataGridView.DefaultCellStyle = DataGridViewCellStyle5
        Me.MOPEmployeeSummaryDataGridView.Location = New System.Drawing.Point(177, 417)
        Me.MOPEmployeeSummaryDataGridView.Name = "MOPEmployeeSummaryDataGridView"
        Me.MOPEmployeeSummaryDataGridView.ReadOnly = True
        Me.MOPEmployeeSummaryDataGridView.RowHeadersVisible = False
        Me.MOPEmployeeSummaryDataGridView.Size = New System.Drawing.Size(341, 152)
        Me.MOPEmployeeSummaryDataGridView.TabIndex = 455
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MOPEmployeeaccount"
        Me.DataGridViewTextBoxColumn3.HeaderText = "MOPEmployeeaccount"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MOPEmployeeSalesAmt"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N3"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn4.HeaderText = "MOPEmployeeSalesAmt"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "MOPEmployeeSalesReturnAmt"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N3"
        Me.DataGridViewTextBoxColumn50.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn50.HeaderText = "MOPEmployeeSalesReturnAmt"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'ZCollectionCountedLabel1
        '
        Me.ZCollectionCountedLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZCollectionCountedLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZCollectionCounted", True))
        Me.ZCollectionCountedLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ZCollectionCountedLabel1.Location = New System.Drawing.Point(399, 343)
        Me.ZCollectionCountedLabel1.Name = "ZCollectionCountedLabel1"
        Me.ZCollectionCountedLabel1.Size = New System.Drawing.Size(119, 20)
        Me.ZCollectionCountedLabel1.TabIndex = 455
        Me.ZCollectionCountedLabel1.Text = "0"
        Me.ZCollectionCountedLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZCollectionSysLabel1
        '
        Me.ZCollectionSysLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZCollectionSysLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZCollectionSys", True))
        Me.ZCollectionSysLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ZCollectionSysLabel1.Location = New System.Drawing.Point(325, 300)
        Me.ZCollectionSysLabel1.Name = "ZCollectionSysLabel1"
        Me.ZCollectionSysLabel1.Size = New System.Drawing.Size(193, 20)
        Me.ZCollectionSysLabel1.TabIndex = 454
        Me.ZCollectionSysLabel1.Text = "0"
        Me.ZCollectionSysLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ZClosingTimeLabel1
        '
        Me.ZClosingTimeLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZClosingTimeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZClosingTime", True))
        Me.ZClosingTimeLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ZClosingTimeLabel1.Location = New System.Drawing.Point(199, 130)
        Me.ZClosingTimeLabel1.Name = "ZClosingTimeLabel1"
        Me.ZClosingTimeLabel1.Size = New System.Drawing.Size(402, 20)
        Me.ZClosingTimeLabel1.TabIndex = 60
        Me.ZClosingTimeLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZOpeningTimeLabel1
        '
        Me.ZOpeningTimeLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZOpeningTimeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZOpeningTime", True))
        Me.ZOpeningTimeLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ZOpeningTimeLabel1.Location = New System.Drawing.Point(199, 106)
        Me.ZOpeningTimeLabel1.Name = "ZOpeningTimeLabel1"
        Me.ZOpeningTimeLabel1.Size = New System.Drawing.Size(402, 20)
        Me.ZOpeningTimeLabel1.TabIndex = 59
        Me.ZOpeningTimeLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZBranchLabel1
        '
        Me.ZBranchLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZBranchLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZBranch", True))
        Me.ZBranchLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ZBranchLabel1.Location = New System.Drawing.Point(199, 82)
        Me.ZBranchLabel1.Name = "ZBranchLabel1"
        Me.ZBranchLabel1.Size = New System.Drawing.Size(402, 20)
        Me.ZBranchLabel1.TabIndex = 58
        Me.ZBranchLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZShiftLabel1
        '
        Me.ZShiftLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZShiftLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZShift", True))
        Me.ZShiftLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ZShiftLabel1.Location = New System.Drawing.Point(199, 58)
        Me.ZShiftLabel1.Name = "ZShiftLabel1"
        Me.ZShiftLabel1.Size = New System.Drawing.Size(402, 20)
        Me.ZShiftLabel1.TabIndex = 57
        Me.ZShiftLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZUserLabel1
        '
        Me.ZUserLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZUserLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZUser", True))
        Me.ZUserLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ZUserLabel1.Location = New System.Drawing.Point(199, 34)
        Me.ZUserLabel1.Name = "ZUserLabel1"
        Me.ZUserLabel1.Size = New System.Drawing.Size(402, 20)
        Me.ZUserLabel1.TabIndex = 56
        Me.ZUserLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Gainsboro
        Me.Label21.Location = New System.Drawing.Point(255, 371)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(182, 13)
        Me.Label21.TabIndex = 55
        Me.Label21.Text = "_________ VARIATION _________ "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(363, 173)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(225, 13)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "_______________ BANK _______________ "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(103, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(225, 13)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "_______________ CASH _______________ "
        '
        'ZVariationsLabel1
        '
        Me.ZVariationsLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZVariationsLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZVariations", True))
        Me.ZVariationsLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZVariationsLabel1.Location = New System.Drawing.Point(175, 366)
        Me.ZVariationsLabel1.Name = "ZVariationsLabel1"
        Me.ZVariationsLabel1.Size = New System.Drawing.Size(343, 45)
        Me.ZVariationsLabel1.TabIndex = 37
        Me.ZVariationsLabel1.Text = "0"
        Me.ZVariationsLabel1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ZClosingBankLabel2
        '
        Me.ZClosingBankLabel2.BackColor = System.Drawing.Color.Gainsboro
        Me.ZClosingBankLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZClosingBank", True))
        Me.ZClosingBankLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ZClosingBankLabel2.Location = New System.Drawing.Point(263, 343)
        Me.ZClosingBankLabel2.Name = "ZClosingBankLabel2"
        Me.ZClosingBankLabel2.Size = New System.Drawing.Size(135, 20)
        Me.ZClosingBankLabel2.TabIndex = 36
        Me.ZClosingBankLabel2.Text = "0"
        Me.ZClosingBankLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ZClosingCashLabel2
        '
        Me.ZClosingCashLabel2.BackColor = System.Drawing.Color.Gainsboro
        Me.ZClosingCashLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZClosingCash", True))
        Me.ZClosingCashLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ZClosingCashLabel2.Location = New System.Drawing.Point(263, 323)
        Me.ZClosingCashLabel2.Name = "ZClosingCashLabel2"
        Me.ZClosingCashLabel2.Size = New System.Drawing.Size(135, 20)
        Me.ZClosingCashLabel2.TabIndex = 35
        Me.ZClosingCashLabel2.Text = "0"
        Me.ZClosingCashLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ZNetBankLabel1
        '
        Me.ZNetBankLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZNetBankLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZNetBank", True))
        Me.ZNetBankLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZNetBankLabel1.Location = New System.Drawing.Point(442, 260)
        Me.ZNetBankLabel1.Name = "ZNetBankLabel1"
        Me.ZNetBankLabel1.Size = New System.Drawing.Size(159, 20)
        Me.ZNetBankLabel1.TabIndex = 20
        Me.ZNetBankLabel1.Text = "0"
        Me.ZNetBankLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ZNetBankSalesLabel1
        '
        Me.ZNetBankSalesLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZNetBankSalesLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZNetBankSales", True))
        Me.ZNetBankSalesLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ZNetBankSalesLabel1.Location = New System.Drawing.Point(488, 236)
        Me.ZNetBankSalesLabel1.Name = "ZNetBankSalesLabel1"
        Me.ZNetBankSalesLabel1.Size = New System.Drawing.Size(113, 20)
        Me.ZNetBankSalesLabel1.TabIndex = 18
        Me.ZNetBankSalesLabel1.Text = "0"
        Me.ZNetBankSalesLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZBankReturnLabel1
        '
        Me.ZBankReturnLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZBankReturnLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZBankReturn", True))
        Me.ZBankReturnLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ZBankReturnLabel1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ZBankReturnLabel1.Location = New System.Drawing.Point(415, 236)
        Me.ZBankReturnLabel1.Name = "ZBankReturnLabel1"
        Me.ZBankReturnLabel1.Size = New System.Drawing.Size(75, 20)
        Me.ZBankReturnLabel1.TabIndex = 16
        Me.ZBankReturnLabel1.Text = "0"
        Me.ZBankReturnLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ZBankSalesLabel1
        '
        Me.ZBankSalesLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZBankSalesLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZBankSales", True))
        Me.ZBankSalesLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ZBankSalesLabel1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ZBankSalesLabel1.Location = New System.Drawing.Point(415, 216)
        Me.ZBankSalesLabel1.Name = "ZBankSalesLabel1"
        Me.ZBankSalesLabel1.Size = New System.Drawing.Size(75, 20)
        Me.ZBankSalesLabel1.TabIndex = 14
        Me.ZBankSalesLabel1.Text = "0"
        Me.ZBankSalesLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ZOpeningBankLabel2
        '
        Me.ZOpeningBankLabel2.BackColor = System.Drawing.Color.Gainsboro
        Me.ZOpeningBankLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZOpeningBank", True))
        Me.ZOpeningBankLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ZOpeningBankLabel2.Location = New System.Drawing.Point(442, 191)
        Me.ZOpeningBankLabel2.Name = "ZOpeningBankLabel2"
        Me.ZOpeningBankLabel2.Size = New System.Drawing.Size(159, 20)
        Me.ZOpeningBankLabel2.TabIndex = 12
        Me.ZOpeningBankLabel2.Text = "0"
        Me.ZOpeningBankLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ZNetCashLabel1
        '
        Me.ZNetCashLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZNetCashLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZNetCash", True))
        Me.ZNetCashLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZNetCashLabel1.Location = New System.Drawing.Point(188, 259)
        Me.ZNetCashLabel1.Name = "ZNetCashLabel1"
        Me.ZNetCashLabel1.Size = New System.Drawing.Size(153, 20)
        Me.ZNetCashLabel1.TabIndex = 10
        Me.ZNetCashLabel1.Text = "0"
        Me.ZNetCashLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ZNetCashSalesLabel1
        '
        Me.ZNetCashSalesLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZNetCashSalesLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZNetCashSales", True))
        Me.ZNetCashSalesLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZNetCashSalesLabel1.Location = New System.Drawing.Point(229, 235)
        Me.ZNetCashSalesLabel1.Name = "ZNetCashSalesLabel1"
        Me.ZNetCashSalesLabel1.Size = New System.Drawing.Size(112, 20)
        Me.ZNetCashSalesLabel1.TabIndex = 7
        Me.ZNetCashSalesLabel1.Text = "0"
        Me.ZNetCashSalesLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZCashReturnLabel1
        '
        Me.ZCashReturnLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZCashReturnLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZCashReturn", True))
        Me.ZCashReturnLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZCashReturnLabel1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ZCashReturnLabel1.Location = New System.Drawing.Point(155, 235)
        Me.ZCashReturnLabel1.Name = "ZCashReturnLabel1"
        Me.ZCashReturnLabel1.Size = New System.Drawing.Size(75, 20)
        Me.ZCashReturnLabel1.TabIndex = 5
        Me.ZCashReturnLabel1.Text = "0"
        Me.ZCashReturnLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ZCashSalesLabel1
        '
        Me.ZCashSalesLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.ZCashSalesLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZCashSales", True))
        Me.ZCashSalesLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZCashSalesLabel1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ZCashSalesLabel1.Location = New System.Drawing.Point(155, 215)
        Me.ZCashSalesLabel1.Name = "ZCashSalesLabel1"
        Me.ZCashSalesLabel1.Size = New System.Drawing.Size(75, 20)
        Me.ZCashSalesLabel1.TabIndex = 3
        Me.ZCashSalesLabel1.Text = "0"
        Me.ZCashSalesLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ZOpeningCashLabel2
        '
        Me.ZOpeningCashLabel2.BackColor = System.Drawing.Color.Gainsboro
        Me.ZOpeningCashLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZOpeningCash", True))
        Me.ZOpeningCashLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZOpeningCashLabel2.Location = New System.Drawing.Point(188, 191)
        Me.ZOpeningCashLabel2.Name = "ZOpeningCashLabel2"
        Me.ZOpeningCashLabel2.Size = New System.Drawing.Size(153, 20)
        Me.ZOpeningCashLabel2.TabIndex = 1
        Me.ZOpeningCashLabel2.Text = "0"
        Me.ZOpeningCashLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TransactionSingleTBLDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(702, 587)
        Me.TabPage2.TabIndex = 6
        Me.TabPage2.Text = "SALES"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.TransactionSingleTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionSingleTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.TransactionSingleTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MSDateTime, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn34, Me.MSMOPCashAccount, Me.MSMOPBankAccount, Me.MSMOPCreditAccount})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionSingleTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.TransactionSingleTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        Me.TransactionSingleTBLDataGridView.ReadOnly = True
        Me.TransactionSingleTBLDataGridView.RowHeadersVisible = False
        Me.TransactionSingleTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(696, 581)
        Me.TransactionSingleTBLDataGridView.TabIndex = 1
        '
        'MSDateTime
        '
        Me.MSDateTime.DataPropertyName = "MSDateTime"
        Me.MSDateTime.HeaderText = "Date"
        Me.MSDateTime.Name = "MSDateTime"
        Me.MSDateTime.ReadOnly = True
        Me.MSDateTime.Width = 180
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Inv No."
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "MSModeOfPayment"
        Me.DataGridViewTextBoxColumn28.HeaderText = "MOP"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "MSNetTotal"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N3"
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn26.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "MSMOPCashAmt"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "n3"
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn30.HeaderText = "Cash"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "MSMOPBankAmt"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N3"
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn32.HeaderText = "Bank"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "MSMOPCreditAmt"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N3"
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn34.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'MSMOPCashAccount
        '
        Me.MSMOPCashAccount.DataPropertyName = "MSMOPCashAccount"
        Me.MSMOPCashAccount.HeaderText = "MSMOPCashAccount"
        Me.MSMOPCashAccount.Name = "MSMOPCashAccount"
        Me.MSMOPCashAccount.ReadOnly = True
        Me.MSMOPCashAccount.Visible = False
        '
        'MSMOPBankAccount
        '
        Me.MSMOPBankAccount.DataPropertyName = "MSMOPBankAccount"
        Me.MSMOPBankAccount.HeaderText = "MSMOPBankAccount"
        Me.MSMOPBankAccount.Name = "MSMOPBankAccount"
        Me.MSMOPBankAccount.ReadOnly = True
        Me.MSMOPBankAccount.Visible = False
        '
        'MSMOPCreditAccount
        '
        Me.MSMOPCreditAccount.DataPropertyName = "MSMOPCreditAccount"
        Me.MSMOPCreditAccount.HeaderText = "MSMOPCreditAccount"
        Me.MSMOPCreditAccount.Name = "MSMOPCreditAccount"
        Me.MSMOPCreditAccount.ReadOnly = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(702, 587)
        Me.TabPage4.TabIndex = 7
        Me.TabPage4.Text = "SALES RETURN"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49})
        Me.DataGridView1.DataSource = Me.TransactionSingleTBLBindingSource1
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(696, 581)
        Me.DataGridView1.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MSDateTime"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 180
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Inv No."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "MSModeOfPayment"
        Me.DataGridViewTextBoxColumn6.HeaderText = "MOP"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MSNetTotal"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N3"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn8.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "MSMOPCashAmt"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "n3"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn9.HeaderText = "Cash"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "MSMOPBankAmt"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N3"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn10.HeaderText = "Bank"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "MSMOPCreditAmt"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N3"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn11.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "MSMOPCashAccount"
        Me.DataGridViewTextBoxColumn47.HeaderText = "MSMOPCashAccount"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Visible = False
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "MSMOPBankAccount"
        Me.DataGridViewTextBoxColumn48.HeaderText = "MSMOPBankAccount"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Visible = False
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "MSMOPCreditAccount"
        Me.DataGridViewTextBoxColumn49.HeaderText = "MSMOPCreditAccount"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Visible = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.MOPSummaryDataGridView)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(702, 587)
        Me.TabPage5.TabIndex = 8
        Me.TabPage5.Text = "CASH"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'MOPSummaryDataGridView
        '
        Me.MOPSummaryDataGridView.AllowUserToAddRows = False
        Me.MOPSummaryDataGridView.AllowUserToDeleteRows = False
        Me.MOPSummaryDataGridView.AllowUserToOrderColumns = True
        Me.MOPSummaryDataGridView.AutoGenerateColumns = False
        Me.MOPSummaryDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.MOPSummaryDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MOPSummaryDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.MOPSummaryDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.MOPSummaryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MOPSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.MOPSalesRtn})
        Me.MOPSummaryDataGridView.DataSource = Me.MOPSummaryBindingSource
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MOPSummaryDataGridView.DefaultCellStyle = DataGridViewCellStyle18
        Me.MOPSummaryDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MOPSummaryDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.MOPSummaryDataGridView.Name = "MOPSummaryDataGridView"
        Me.MOPSummaryDataGridView.ReadOnly = True
        Me.MOPSummaryDataGridView.RowHeadersVisible = False
        Me.MOPSummaryDataGridView.RowHeadersWidth = 51
        Me.MOPSummaryDataGridView.RowTemplate.Height = 30
        Me.MOPSummaryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MOPSummaryDataGridView.Size = New System.Drawing.Size(696, 581)
        Me.MOPSummaryDataGridView.TabIndex = 1029
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "MOPaccount"
        Me.DataGridViewTextBoxColumn96.HeaderText = "Cash Account"
        Me.DataGridViewTextBoxColumn96.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.ReadOnly = True
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "MOPAmt"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "n2"
        Me.DataGridViewTextBoxColumn97.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn97.HeaderText = "Sales"
        Me.DataGridViewTextBoxColumn97.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.ReadOnly = True
        Me.DataGridViewTextBoxColumn97.Width = 125
        '
        'MOPSalesRtn
        '
        Me.MOPSalesRtn.DataPropertyName = "MOPSalesRtn"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "n2"
        Me.MOPSalesRtn.DefaultCellStyle = DataGridViewCellStyle20
        Me.MOPSalesRtn.HeaderText = "Sales Rtn"
        Me.MOPSalesRtn.MinimumWidth = 6
        Me.MOPSalesRtn.Name = "MOPSalesRtn"
        Me.MOPSalesRtn.ReadOnly = True
        Me.MOPSalesRtn.Width = 125
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.MOPBankSummaryDataGridView)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(702, 587)
        Me.TabPage7.TabIndex = 9
        Me.TabPage7.Text = "BANK"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'MOPBankSummaryDataGridView
        '
        Me.MOPBankSummaryDataGridView.AllowUserToAddRows = False
        Me.MOPBankSummaryDataGridView.AllowUserToDeleteRows = False
        Me.MOPBankSummaryDataGridView.AutoGenerateColumns = False
        Me.MOPBankSummaryDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.MOPBankSummaryDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MOPBankSummaryDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.MOPBankSummaryDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.MOPBankSummaryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MOPBankSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100})
        Me.MOPBankSummaryDataGridView.DataSource = Me.MOPBankSummaryBindingSource
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MOPBankSummaryDataGridView.DefaultCellStyle = DataGridViewCellStyle21
        Me.MOPBankSummaryDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MOPBankSummaryDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.MOPBankSummaryDataGridView.Name = "MOPBankSummaryDataGridView"
        Me.MOPBankSummaryDataGridView.ReadOnly = True
        Me.MOPBankSummaryDataGridView.RowHeadersVisible = False
        Me.MOPBankSummaryDataGridView.RowHeadersWidth = 51
        Me.MOPBankSummaryDataGridView.RowTemplate.Height = 30
        Me.MOPBankSummaryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MOPBankSummaryDataGridView.Size = New System.Drawing.Size(696, 581)
        Me.MOPBankSummaryDataGridView.TabIndex = 1028
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "MOPBankaccount"
        Me.DataGridViewTextBoxColumn98.HeaderText = "Bank Account"
        Me.DataGridViewTextBoxColumn98.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.ReadOnly = True
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "MOPBankSalesAmt"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "n2"
        Me.DataGridViewTextBoxColumn99.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn99.HeaderText = "Sales"
        Me.DataGridViewTextBoxColumn99.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.ReadOnly = True
        Me.DataGridViewTextBoxColumn99.Width = 125
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "MOPBankSalesReturnAmt"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "n2"
        Me.DataGridViewTextBoxColumn100.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn100.HeaderText = "Sales Rtn"
        Me.DataGridViewTextBoxColumn100.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.ReadOnly = True
        Me.DataGridViewTextBoxColumn100.Width = 125
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.MOPCreditSummaryDataGridView)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(702, 587)
        Me.TabPage8.TabIndex = 10
        Me.TabPage8.Text = "CREDIT"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'MOPCreditSummaryDataGridView
        '
        Me.MOPCreditSummaryDataGridView.AllowUserToAddRows = False
        Me.MOPCreditSummaryDataGridView.AllowUserToDeleteRows = False
        Me.MOPCreditSummaryDataGridView.AutoGenerateColumns = False
        Me.MOPCreditSummaryDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.MOPCreditSummaryDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MOPCreditSummaryDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.MOPCreditSummaryDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.MOPCreditSummaryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MOPCreditSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105})
        Me.MOPCreditSummaryDataGridView.DataSource = Me.MOPCreditSummaryBindingSource
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MOPCreditSummaryDataGridView.DefaultCellStyle = DataGridViewCellStyle24
        Me.MOPCreditSummaryDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MOPCreditSummaryDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.MOPCreditSummaryDataGridView.Name = "MOPCreditSummaryDataGridView"
        Me.MOPCreditSummaryDataGridView.ReadOnly = True
        Me.MOPCreditSummaryDataGridView.RowHeadersVisible = False
        Me.MOPCreditSummaryDataGridView.RowHeadersWidth = 51
        Me.MOPCreditSummaryDataGridView.RowTemplate.Height = 30
        Me.MOPCreditSummaryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MOPCreditSummaryDataGridView.Size = New System.Drawing.Size(696, 581)
        Me.MOPCreditSummaryDataGridView.TabIndex = 1028
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "MOPCreditaccount"
        Me.DataGridViewTextBoxColumn103.HeaderText = "Party (Credit)"
        Me.DataGridViewTextBoxColumn103.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.ReadOnly = True
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "MOPCreditSalesAmt"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        Me.DataGridViewTextBoxColumn104.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn104.HeaderText = "Sales"
        Me.DataGridViewTextBoxColumn104.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.ReadOnly = True
        Me.DataGridViewTextBoxColumn104.Width = 125
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "MOPCreditSalesReturnAmt"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        Me.DataGridViewTextBoxColumn105.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn105.HeaderText = "Sales Rtn"
        Me.DataGridViewTextBoxColumn105.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.ReadOnly = True
        Me.DataGridViewTextBoxColumn105.Width = 125
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.ReportViewer1)
        Me.TabPage9.Controls.Add(Me.Panel3)
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(702, 587)
        Me.TabPage9.TabIndex = 11
        Me.TabPage9.Text = "PRINT"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Company"
        ReportDataSource1.Value = Me.CompanyTBLBindingSource
        ReportDataSource2.Name = "ReportTittle"
        ReportDataSource2.Value = Me.ReportTittleBindingSource
        ReportDataSource3.Name = "Sales"
        ReportDataSource3.Value = Me.TransactionSingleTBLBindingSource
        ReportDataSource4.Name = "SalesReturn"
        ReportDataSource4.Value = Me.TransactionSingleTBLBindingSource1
        ReportDataSource5.Name = "ZReport"
        ReportDataSource5.Value = Me.ZPOSReportBindingSource
        ReportDataSource6.Name = "MOP_Cash"
        ReportDataSource6.Value = Me.MOPSummaryBindingSource
        ReportDataSource7.Name = "MOP_Bank"
        ReportDataSource7.Value = Me.MOPBankSummaryBindingSource
        ReportDataSource8.Name = "MOP_Credit"
        ReportDataSource8.Value = Me.MOPCreditSummaryBindingSource
        ReportDataSource9.Name = "MOP_Summary"
        ReportDataSource9.Value = Me.MOPEmployeeSummaryBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.ZReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(696, 537)
        Me.ReportViewer1.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel12)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(3, 540)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(696, 44)
        Me.Panel3.TabIndex = 583
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.pvtemplagridbtn)
        Me.Panel12.Controls.Add(Me.Button4)
        Me.Panel12.Controls.Add(Me.MoreTemplate)
        Me.Panel12.Controls.Add(Me.templates)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel12.Location = New System.Drawing.Point(312, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(384, 44)
        Me.Panel12.TabIndex = 582
        '
        'pvtemplagridbtn
        '
        Me.pvtemplagridbtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pvtemplagridbtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.pvtemplagridbtn.FlatAppearance.BorderSize = 0
        Me.pvtemplagridbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.pvtemplagridbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.pvtemplagridbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pvtemplagridbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvtemplagridbtn.ForeColor = System.Drawing.Color.White
        Me.pvtemplagridbtn.Location = New System.Drawing.Point(302, 13)
        Me.pvtemplagridbtn.Name = "pvtemplagridbtn"
        Me.pvtemplagridbtn.Size = New System.Drawing.Size(69, 21)
        Me.pvtemplagridbtn.TabIndex = 580
        Me.pvtemplagridbtn.Text = "Preview"
        Me.pvtemplagridbtn.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(22, 13)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(74, 21)
        Me.Button4.TabIndex = 579
        Me.Button4.Text = "Template"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoreTemplate
        '
        Me.MoreTemplate.AutoSize = True
        Me.MoreTemplate.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MoreTemplate.ForeColor = System.Drawing.Color.White
        Me.MoreTemplate.LinkColor = System.Drawing.Color.Blue
        Me.MoreTemplate.Location = New System.Drawing.Point(238, 17)
        Me.MoreTemplate.Name = "MoreTemplate"
        Me.MoreTemplate.Size = New System.Drawing.Size(45, 13)
        Me.MoreTemplate.TabIndex = 577
        Me.MoreTemplate.TabStop = True
        Me.MoreTemplate.Text = "Settings"
        '
        'templates
        '
        Me.templates.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.templates.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.templates.FormattingEnabled = True
        Me.templates.Location = New System.Drawing.Point(95, 13)
        Me.templates.Name = "templates"
        Me.templates.Size = New System.Drawing.Size(207, 21)
        Me.templates.TabIndex = 578
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(702, 587)
        Me.TabPage3.TabIndex = 12
        Me.TabPage3.Text = "Administration"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(136, 237)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(419, 36)
        Me.Label2.TabIndex = 464
        Me.Label2.Text = "A user open or close a tender, the particular user don’t have right to tender aga" &
    "in without admin’s approval. As per the requirements admin can allow tender agai" &
    "n." & vbCrLf
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Enabled = False
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(351, 279)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(204, 32)
        Me.Button6.TabIndex = 463
        Me.Button6.Text = "Allow Tender Close"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Enabled = False
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(136, 279)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(204, 32)
        Me.Button5.TabIndex = 462
        Me.Button5.Text = "Allow Tender Open"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(55, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 23)
        Me.Button1.TabIndex = 464
        Me.Button1.Text = "Branch"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(55, 49)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(93, 23)
        Me.Button2.TabIndex = 465
        Me.Button2.Text = "User"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(55, 78)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(93, 22)
        Me.Button3.TabIndex = 466
        Me.Button3.Text = "Date"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(267, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 467
        Me.Label1.Text = "To"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(Me.AllCheck)
        Me.Panel2.Controls.Add(Me.ZPOSReportDataGridView)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.SearchBtn)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.BranchCombo)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.ToDT)
        Me.Panel2.Controls.Add(Me.UserCmb)
        Me.Panel2.Controls.Add(Me.FromDT)
        Me.Panel2.Location = New System.Drawing.Point(12, 47)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(490, 612)
        Me.Panel2.TabIndex = 468
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Teal
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(107, 53)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(37, 17)
        Me.CheckBox1.TabIndex = 469
        Me.CheckBox1.Text = "All"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'AllCheck
        '
        Me.AllCheck.AutoSize = True
        Me.AllCheck.BackColor = System.Drawing.Color.Teal
        Me.AllCheck.ForeColor = System.Drawing.Color.White
        Me.AllCheck.Location = New System.Drawing.Point(107, 24)
        Me.AllCheck.Name = "AllCheck"
        Me.AllCheck.Size = New System.Drawing.Size(37, 17)
        Me.AllCheck.TabIndex = 468
        Me.AllCheck.Text = "All"
        Me.AllCheck.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1300, 326)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1228, 670)
        Me.ShapeContainer1.TabIndex = 469
        Me.ShapeContainer1.TabStop = False
        '
        'MOPEmployeeSummaryTableAdapter
        '
        Me.MOPEmployeeSummaryTableAdapter.ClearBeforeFill = True
        '
        'ZIDDataGridViewTextBoxColumn
        '
        Me.ZIDDataGridViewTextBoxColumn.DataPropertyName = "ZID"
        Me.ZIDDataGridViewTextBoxColumn.HeaderText = "ZID"
        Me.ZIDDataGridViewTextBoxColumn.Name = "ZIDDataGridViewTextBoxColumn"
        Me.ZIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZdateDataGridViewTextBoxColumn
        '
        Me.ZdateDataGridViewTextBoxColumn.DataPropertyName = "Zdate"
        Me.ZdateDataGridViewTextBoxColumn.HeaderText = "Zdate"
        Me.ZdateDataGridViewTextBoxColumn.Name = "ZdateDataGridViewTextBoxColumn"
        Me.ZdateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZUserDataGridViewTextBoxColumn
        '
        Me.ZUserDataGridViewTextBoxColumn.DataPropertyName = "ZUser"
        Me.ZUserDataGridViewTextBoxColumn.HeaderText = "ZUser"
        Me.ZUserDataGridViewTextBoxColumn.Name = "ZUserDataGridViewTextBoxColumn"
        Me.ZUserDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZShiftDataGridViewTextBoxColumn
        '
        Me.ZShiftDataGridViewTextBoxColumn.DataPropertyName = "ZShift"
        Me.ZShiftDataGridViewTextBoxColumn.HeaderText = "ZShift"
        Me.ZShiftDataGridViewTextBoxColumn.Name = "ZShiftDataGridViewTextBoxColumn"
        Me.ZShiftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZOpeningCashDataGridViewTextBoxColumn
        '
        Me.ZOpeningCashDataGridViewTextBoxColumn.DataPropertyName = "ZOpeningCash"
        Me.ZOpeningCashDataGridViewTextBoxColumn.HeaderText = "ZOpeningCash"
        Me.ZOpeningCashDataGridViewTextBoxColumn.Name = "ZOpeningCashDataGridViewTextBoxColumn"
        Me.ZOpeningCashDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZOpeningBankDataGridViewTextBoxColumn
        '
        Me.ZOpeningBankDataGridViewTextBoxColumn.DataPropertyName = "ZOpeningBank"
        Me.ZOpeningBankDataGridViewTextBoxColumn.HeaderText = "ZOpeningBank"
        Me.ZOpeningBankDataGridViewTextBoxColumn.Name = "ZOpeningBankDataGridViewTextBoxColumn"
        Me.ZOpeningBankDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZOpeningSaveDataGridViewTextBoxColumn
        '
        Me.ZOpeningSaveDataGridViewTextBoxColumn.DataPropertyName = "ZOpeningSave"
        Me.ZOpeningSaveDataGridViewTextBoxColumn.HeaderText = "ZOpeningSave"
        Me.ZOpeningSaveDataGridViewTextBoxColumn.Name = "ZOpeningSaveDataGridViewTextBoxColumn"
        Me.ZOpeningSaveDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZClosingCashDataGridViewTextBoxColumn
        '
        Me.ZClosingCashDataGridViewTextBoxColumn.DataPropertyName = "ZClosingCash"
        Me.ZClosingCashDataGridViewTextBoxColumn.HeaderText = "ZClosingCash"
        Me.ZClosingCashDataGridViewTextBoxColumn.Name = "ZClosingCashDataGridViewTextBoxColumn"
        Me.ZClosingCashDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZClosingBankDataGridViewTextBoxColumn
        '
        Me.ZClosingBankDataGridViewTextBoxColumn.DataPropertyName = "ZClosingBank"
        Me.ZClosingBankDataGridViewTextBoxColumn.HeaderText = "ZClosingBank"
        Me.ZClosingBankDataGridViewTextBoxColumn.Name = "ZClosingBankDataGridViewTextBoxColumn"
        Me.ZClosingBankDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZClosingSaveDataGridViewTextBoxColumn
        '
        Me.ZClosingSaveDataGridViewTextBoxColumn.DataPropertyName = "ZClosingSave"
        Me.ZClosingSaveDataGridViewTextBoxColumn.HeaderText = "ZClosingSave"
        Me.ZClosingSaveDataGridViewTextBoxColumn.Name = "ZClosingSaveDataGridViewTextBoxColumn"
        Me.ZClosingSaveDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZCashSalesDataGridViewTextBoxColumn
        '
        Me.ZCashSalesDataGridViewTextBoxColumn.DataPropertyName = "ZCashSales"
        Me.ZCashSalesDataGridViewTextBoxColumn.HeaderText = "ZCashSales"
        Me.ZCashSalesDataGridViewTextBoxColumn.Name = "ZCashSalesDataGridViewTextBoxColumn"
        Me.ZCashSalesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZCashReturnDataGridViewTextBoxColumn
        '
        Me.ZCashReturnDataGridViewTextBoxColumn.DataPropertyName = "ZCashReturn"
        Me.ZCashReturnDataGridViewTextBoxColumn.HeaderText = "ZCashReturn"
        Me.ZCashReturnDataGridViewTextBoxColumn.Name = "ZCashReturnDataGridViewTextBoxColumn"
        Me.ZCashReturnDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZNetCashSalesDataGridViewTextBoxColumn
        '
        Me.ZNetCashSalesDataGridViewTextBoxColumn.DataPropertyName = "ZNetCashSales"
        Me.ZNetCashSalesDataGridViewTextBoxColumn.HeaderText = "ZNetCashSales"
        Me.ZNetCashSalesDataGridViewTextBoxColumn.Name = "ZNetCashSalesDataGridViewTextBoxColumn"
        Me.ZNetCashSalesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZNetCashDataGridViewTextBoxColumn
        '
        Me.ZNetCashDataGridViewTextBoxColumn.DataPropertyName = "ZNetCash"
        Me.ZNetCashDataGridViewTextBoxColumn.HeaderText = "ZNetCash"
        Me.ZNetCashDataGridViewTextBoxColumn.Name = "ZNetCashDataGridViewTextBoxColumn"
        Me.ZNetCashDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZBankSalesDataGridViewTextBoxColumn
        '
        Me.ZBankSalesDataGridViewTextBoxColumn.DataPropertyName = "ZBankSales"
        Me.ZBankSalesDataGridViewTextBoxColumn.HeaderText = "ZBankSales"
        Me.ZBankSalesDataGridViewTextBoxColumn.Name = "ZBankSalesDataGridViewTextBoxColumn"
        Me.ZBankSalesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZBankReturnDataGridViewTextBoxColumn
        '
        Me.ZBankReturnDataGridViewTextBoxColumn.DataPropertyName = "ZBankReturn"
        Me.ZBankReturnDataGridViewTextBoxColumn.HeaderText = "ZBankReturn"
        Me.ZBankReturnDataGridViewTextBoxColumn.Name = "ZBankReturnDataGridViewTextBoxColumn"
        Me.ZBankReturnDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZNetBankSalesDataGridViewTextBoxColumn
        '
        Me.ZNetBankSalesDataGridViewTextBoxColumn.DataPropertyName = "ZNetBankSales"
        Me.ZNetBankSalesDataGridViewTextBoxColumn.HeaderText = "ZNetBankSales"
        Me.ZNetBankSalesDataGridViewTextBoxColumn.Name = "ZNetBankSalesDataGridViewTextBoxColumn"
        Me.ZNetBankSalesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZNetBankDataGridViewTextBoxColumn
        '
        Me.ZNetBankDataGridViewTextBoxColumn.DataPropertyName = "ZNetBank"
        Me.ZNetBankDataGridViewTextBoxColumn.HeaderText = "ZNetBank"
        Me.ZNetBankDataGridViewTextBoxColumn.Name = "ZNetBankDataGridViewTextBoxColumn"
        Me.ZNetBankDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZCollectionSysDataGridViewTextBoxColumn
        '
        Me.ZCollectionSysDataGridViewTextBoxColumn.DataPropertyName = "ZCollectionSys"
        Me.ZCollectionSysDataGridViewTextBoxColumn.HeaderText = "ZCollectionSys"
        Me.ZCollectionSysDataGridViewTextBoxColumn.Name = "ZCollectionSysDataGridViewTextBoxColumn"
        Me.ZCollectionSysDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZCollectionCountedDataGridViewTextBoxColumn
        '
        Me.ZCollectionCountedDataGridViewTextBoxColumn.DataPropertyName = "ZCollectionCounted"
        Me.ZCollectionCountedDataGridViewTextBoxColumn.HeaderText = "ZCollectionCounted"
        Me.ZCollectionCountedDataGridViewTextBoxColumn.Name = "ZCollectionCountedDataGridViewTextBoxColumn"
        Me.ZCollectionCountedDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZVariationsDataGridViewTextBoxColumn
        '
        Me.ZVariationsDataGridViewTextBoxColumn.DataPropertyName = "ZVariations"
        Me.ZVariationsDataGridViewTextBoxColumn.HeaderText = "ZVariations"
        Me.ZVariationsDataGridViewTextBoxColumn.Name = "ZVariationsDataGridViewTextBoxColumn"
        Me.ZVariationsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZBranchDataGridViewTextBoxColumn
        '
        Me.ZBranchDataGridViewTextBoxColumn.DataPropertyName = "ZBranch"
        Me.ZBranchDataGridViewTextBoxColumn.HeaderText = "ZBranch"
        Me.ZBranchDataGridViewTextBoxColumn.Name = "ZBranchDataGridViewTextBoxColumn"
        Me.ZBranchDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZOpeningTimeDataGridViewTextBoxColumn
        '
        Me.ZOpeningTimeDataGridViewTextBoxColumn.DataPropertyName = "ZOpeningTime"
        Me.ZOpeningTimeDataGridViewTextBoxColumn.HeaderText = "ZOpeningTime"
        Me.ZOpeningTimeDataGridViewTextBoxColumn.Name = "ZOpeningTimeDataGridViewTextBoxColumn"
        Me.ZOpeningTimeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZClosingTimeDataGridViewTextBoxColumn
        '
        Me.ZClosingTimeDataGridViewTextBoxColumn.DataPropertyName = "ZClosingTime"
        Me.ZClosingTimeDataGridViewTextBoxColumn.HeaderText = "ZClosingTime"
        Me.ZClosingTimeDataGridViewTextBoxColumn.Name = "ZClosingTimeDataGridViewTextBoxColumn"
        Me.ZClosingTimeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZClosingdateDataGridViewTextBoxColumn
        '
        Me.ZClosingdateDataGridViewTextBoxColumn.DataPropertyName = "ZClosingdate"
        Me.ZClosingdateDataGridViewTextBoxColumn.HeaderText = "ZClosingdate"
        Me.ZClosingdateDataGridViewTextBoxColumn.Name = "ZClosingdateDataGridViewTextBoxColumn"
        Me.ZClosingdateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZReportFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1228, 670)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.FillByBranchUserDateEqToolStrip)
        Me.Controls.Add(Me.FillByDateRangeToolStrip)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.FillByBranchUserDateToolStrip)
        Me.Controls.Add(Me.FillByBranchUserShiftDateToolStrip)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ZReportFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZReportPOS"
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZPOSReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPBankSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPCreditSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPEmployeeSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByBranchUserDateToolStrip.ResumeLayout(False)
        Me.FillByBranchUserDateToolStrip.PerformLayout()
        Me.FillByBranchUserShiftDateToolStrip.ResumeLayout(False)
        Me.FillByBranchUserShiftDateToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.FillByBranchUserDateEqToolStrip.ResumeLayout(False)
        Me.FillByBranchUserDateEqToolStrip.PerformLayout()
        Me.FillByDateRangeToolStrip.ResumeLayout(False)
        Me.FillByDateRangeToolStrip.PerformLayout()
        CType(Me.ZPOSReportDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.MOPEmployeeSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.MOPSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.MOPBankSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.MOPCreditSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
