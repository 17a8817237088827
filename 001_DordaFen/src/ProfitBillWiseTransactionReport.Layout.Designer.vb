Partial Class ProfitBillWiseTransactionReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProfitBillWiseTransactionReport))
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConditionCmb = New System.Windows.Forms.ComboBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.VoucherCmb = New System.Windows.Forms.ComboBox()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.FillByDateRangeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByDateRangeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.pvrptgenat = New System.Windows.Forms.Label()
        Me.pvdatebetween = New System.Windows.Forms.Label()
        Me.pvtittle = New System.Windows.Forms.Label()
        Me.pttempsettlink = New System.Windows.Forms.LinkLabel()
        Me.pvtemplatepreviewbtn = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.pvtemplatescmb = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.ToExcel = New System.Windows.Forms.Button()
        Me.ColumnBtn = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.ColumnsBtn = New System.Windows.Forms.Button()
        Me.CLTraSingleRptDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iSProfitPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iSFreeQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iSFreeAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLTraSingleRptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.CostingCmb = New System.Windows.Forms.ComboBox()
        Me.allbranchcheck = New System.Windows.Forms.CheckBox()
        Me.ContTitHead = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.MOPCmb = New System.Windows.Forms.ComboBox()
        Me.StatusCmb = New System.Windows.Forms.ComboBox()
        Me.UserCmb = New System.Windows.Forms.ComboBox()
        Me.UserAcc2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmployeeCmb = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PartyCombo = New System.Windows.Forms.ComboBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.EmployeeConsoleCmb = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button111 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.PartyCmb = New System.Windows.Forms.ComboBox()
        Me.StatusCombo = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.ReportTittleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.logopnl = New System.Windows.Forms.PictureBox()
        Me.TransactionSingleTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.MSNonTaxableValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSSgstTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCgstTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSIgstTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSCessTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSPartyState = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSPartyStateCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSGSTTransactonType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSGSTBusinessType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSProfitPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSFreeQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSFreeAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTotalLastCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTotalAverageCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSTotalLandingCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ProfitLBL = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.extraaccamt = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cashamt = New System.Windows.Forms.Label()
        Me.creditamt = New System.Windows.Forms.Label()
        Me.bankamt = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.totalgst = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cesstxt = New System.Windows.Forms.Label()
        Me.sgst = New System.Windows.Forms.Label()
        Me.igsttxt = New System.Windows.Forms.Label()
        Me.cgst = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.netamt = New System.Windows.Forms.Label()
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReDesignTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportNewTemplatesFromStoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportTemplatesFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.UserAcc2TableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter()
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.FillByMSVoucherNameDateRangeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSVoucherNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSVoucherNameDateRangeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.CLTraSingleRptTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CLTraSingleRptTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByDateRangeToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.CLTraSingleRptDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLTraSingleRptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.logopnl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.FillByMSVoucherNameDateRangeToolStrip.SuspendLayout()
        Me.SuspendLayout()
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
        'ConditionCmb
        '
        Me.ConditionCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConditionCmb.FormattingEnabled = True
        Me.ConditionCmb.Items.AddRange(New Object() {"Default Report", "By Mode Of Payment", "By Party", "By Employee", "By User", "By Voucher Status", "Consolidated Filters"})
        Me.ConditionCmb.Location = New System.Drawing.Point(100, 151)
        Me.ConditionCmb.Name = "ConditionCmb"
        Me.ConditionCmb.Size = New System.Drawing.Size(157, 21)
        Me.ConditionCmb.TabIndex = 368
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
        Me.Button10.Location = New System.Drawing.Point(9, 127)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(91, 20)
        Me.Button10.TabIndex = 379
        Me.Button10.Text = "To Date"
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
        Me.Button9.Location = New System.Drawing.Point(9, 103)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(91, 20)
        Me.Button9.TabIndex = 378
        Me.Button9.Text = "From Date"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(99, 127)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(158, 20)
        Me.DateTimePicker2.TabIndex = 377
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(99, 103)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(158, 20)
        Me.DateTimePicker1.TabIndex = 376
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.White
        Me.ComboBox4.DataSource = Me.BranchHeadTblBindingSource1
        Me.ComboBox4.DisplayMember = "BranchName"
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(100, 78)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox4.TabIndex = 224
        '
        'BranchHeadTblBindingSource1
        '
        Me.BranchHeadTblBindingSource1.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Purple
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(9, 78)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(91, 21)
        Me.Button12.TabIndex = 223
        Me.Button12.Text = "Dest Branch"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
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
        Me.Button2.Location = New System.Drawing.Point(9, 53)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 21)
        Me.Button2.TabIndex = 212
        Me.Button2.Text = "Branch"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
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
        Me.Button1.Location = New System.Drawing.Point(9, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 21)
        Me.Button1.TabIndex = 211
        Me.Button1.Text = "Voucher"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'VoucherCmb
        '
        Me.VoucherCmb.DataSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherCmb.DisplayMember = "VoucherName"
        Me.VoucherCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VoucherCmb.FormattingEnabled = True
        Me.VoucherCmb.Location = New System.Drawing.Point(100, 28)
        Me.VoucherCmb.Name = "VoucherCmb"
        Me.VoucherCmb.Size = New System.Drawing.Size(157, 21)
        Me.VoucherCmb.TabIndex = 1
        '
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.BranchHeadTblBindingSource
        Me.ComboBox1.DisplayMember = "BranchName"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(100, 53)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(157, 21)
        Me.ComboBox1.TabIndex = 195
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AlternativeItemsTableAdapter = Nothing
        Me.TableAdapterManager.AMCTBLTableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetVerticalTBLTableAdapter = Nothing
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
        Me.TableAdapterManager.KOT_ItemsTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrderSectionHeadTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrdersV2TableAdapter = Nothing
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
        Me.TableAdapterManager.PaymentFileTBLTableAdapter = Nothing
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
        Me.TableAdapterManager.ShiftTenderTblTableAdapter = Nothing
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
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Me.VoucherSettingTBLTableAdapter
        Me.TableAdapterManager.WIPCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.WIPNotesTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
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
        'pvtittle
        '
        Me.pvtittle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pvtittle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvtittle.Location = New System.Drawing.Point(0, 0)
        Me.pvtittle.Name = "pvtittle"
        Me.pvtittle.Size = New System.Drawing.Size(267, 25)
        Me.pvtittle.TabIndex = 388
        Me.pvtittle.Text = "Tittle"
        Me.pvtittle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pvtittle.Visible = False
        '
        'pttempsettlink
        '
        Me.pttempsettlink.AutoSize = True
        Me.pttempsettlink.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pttempsettlink.Location = New System.Drawing.Point(361, 86)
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
        Me.pvtemplatepreviewbtn.Location = New System.Drawing.Point(414, 82)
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
        Me.Button53.Location = New System.Drawing.Point(103, 82)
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
        Me.pvtemplatescmb.Location = New System.Drawing.Point(170, 82)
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
        Me.Panel1.Size = New System.Drawing.Size(1257, 59)
        Me.Panel1.TabIndex = 392
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Button5)
        Me.Panel10.Controls.Add(Me.pvrptgenat)
        Me.Panel10.Controls.Add(Me.CloseBtn)
        Me.Panel10.Controls.Add(Me.pvdatebetween)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel10.Location = New System.Drawing.Point(834, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(423, 59)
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
        Me.Button5.Size = New System.Drawing.Size(42, 59)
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
        Me.CloseBtn.Size = New System.Drawing.Size(84, 59)
        Me.CloseBtn.TabIndex = 392
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.ToExcel)
        Me.Panel9.Controls.Add(Me.ColumnBtn)
        Me.Panel9.Controls.Add(Me.Button8)
        Me.Panel9.Controls.Add(Me.PrintBtn)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(370, 59)
        Me.Panel9.TabIndex = 391
        Me.Panel9.Visible = False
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
        Me.ToExcel.Location = New System.Drawing.Point(53, 7)
        Me.ToExcel.Name = "ToExcel"
        Me.ToExcel.Size = New System.Drawing.Size(45, 45)
        Me.ToExcel.TabIndex = 22264
        Me.ToExcel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.ToExcel, "Excel - Export")
        Me.ToExcel.UseVisualStyleBackColor = False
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
        Me.ColumnBtn.Location = New System.Drawing.Point(147, 7)
        Me.ColumnBtn.Name = "ColumnBtn"
        Me.ColumnBtn.Size = New System.Drawing.Size(45, 45)
        Me.ColumnBtn.TabIndex = 22261
        Me.ColumnBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.ColumnBtn, "Enable / Disable Columns")
        Me.ColumnBtn.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(100, 7)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(45, 45)
        Me.Button8.TabIndex = 22260
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button8, "Open Voucher")
        Me.Button8.UseVisualStyleBackColor = False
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
        Me.PrintBtn.Location = New System.Drawing.Point(6, 7)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(45, 45)
        Me.PrintBtn.TabIndex = 22259
        Me.PrintBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.PrintBtn, "Print")
        Me.PrintBtn.UseVisualStyleBackColor = False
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
        Me.Button4.Location = New System.Drawing.Point(9, 151)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 21)
        Me.Button4.TabIndex = 392
        Me.Button4.Text = "Condition"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.ColumnsBtn)
        Me.Panel7.Controls.Add(Me.CLTraSingleRptDataGridView)
        Me.Panel7.Controls.Add(Me.ViewTxt)
        Me.Panel7.Controls.Add(Me.reportgeneratedtime)
        Me.Panel7.Controls.Add(Me.generatedatpicker)
        Me.Panel7.Controls.Add(Me.ReportTittleDataGridView)
        Me.Panel7.Controls.Add(Me.CompanyTBLDataGridView)
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(10, 30)
        Me.Panel7.TabIndex = 1
        '
        'ColumnsBtn
        '
        Me.ColumnsBtn.Location = New System.Drawing.Point(167, 168)
        Me.ColumnsBtn.Name = "ColumnsBtn"
        Me.ColumnsBtn.Size = New System.Drawing.Size(55, 28)
        Me.ColumnsBtn.TabIndex = 399
        Me.ColumnsBtn.Text = "Columns"
        Me.ColumnsBtn.UseVisualStyleBackColor = True
        '
        'CLTraSingleRptDataGridView
        '
        Me.CLTraSingleRptDataGridView.AllowUserToAddRows = False
        Me.CLTraSingleRptDataGridView.AllowUserToDeleteRows = False
        Me.CLTraSingleRptDataGridView.AutoGenerateColumns = False
        Me.CLTraSingleRptDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CLTraSingleRptDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.iSProfitPer, Me.iSFreeQty, Me.iSFreeAmt})
        Me.CLTraSingleRptDataGridView.DataSource = Me.CLTraSingleRptBindingSource
        Me.CLTraSingleRptDataGridView.Location = New System.Drawing.Point(207, 75)
        Me.CLTraSingleRptDataGridView.Name = "CLTraSingleRptDataGridView"
        Me.CLTraSingleRptDataGridView.ReadOnly = True
        Me.CLTraSingleRptDataGridView.Size = New System.Drawing.Size(216, 62)
        Me.CLTraSingleRptDataGridView.TabIndex = 398
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "SDate"
        Me.DataGridViewTextBoxColumn46.HeaderText = "SDate"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "SVoucher"
        Me.DataGridViewTextBoxColumn47.HeaderText = "SVoucher"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "SVoucherType"
        Me.DataGridViewTextBoxColumn48.HeaderText = "SVoucherType"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "SBranch"
        Me.DataGridViewTextBoxColumn49.HeaderText = "SBranch"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "SDestBranch"
        Me.DataGridViewTextBoxColumn50.HeaderText = "SDestBranch"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "SInvNo"
        Me.DataGridViewTextBoxColumn51.HeaderText = "SInvNo"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "SParty"
        Me.DataGridViewTextBoxColumn53.HeaderText = "SParty"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "STaxNo"
        Me.DataGridViewTextBoxColumn54.HeaderText = "STaxNo"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "SReference"
        Me.DataGridViewTextBoxColumn55.HeaderText = "SReference"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "SPriceList"
        Me.DataGridViewTextBoxColumn56.HeaderText = "SPriceList"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "SEmployee"
        Me.DataGridViewTextBoxColumn57.HeaderText = "SEmployee"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "SUser"
        Me.DataGridViewTextBoxColumn59.HeaderText = "SUser"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "STotalQty"
        Me.DataGridViewTextBoxColumn60.HeaderText = "STotalQty"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "SGrandTotal"
        Me.DataGridViewTextBoxColumn61.HeaderText = "SGrandTotal"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "SDiscount"
        Me.DataGridViewTextBoxColumn62.HeaderText = "SDiscount"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "STaxableAmt"
        Me.DataGridViewTextBoxColumn63.HeaderText = "STaxableAmt"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "SNonTaxableAmt"
        Me.DataGridViewTextBoxColumn64.HeaderText = "SNonTaxableAmt"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "STax"
        Me.DataGridViewTextBoxColumn65.HeaderText = "STax"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "SNetAmount"
        Me.DataGridViewTextBoxColumn66.HeaderText = "SNetAmount"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "SMOP"
        Me.DataGridViewTextBoxColumn67.HeaderText = "SMOP"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "SMOPCashAC"
        Me.DataGridViewTextBoxColumn68.HeaderText = "SMOPCashAC"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "SMOPCashAmt"
        Me.DataGridViewTextBoxColumn69.HeaderText = "SMOPCashAmt"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "SMOPBankAC"
        Me.DataGridViewTextBoxColumn70.HeaderText = "SMOPBankAC"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "SMOPBankAmt"
        Me.DataGridViewTextBoxColumn71.HeaderText = "SMOPBankAmt"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "SMOPCreditAC"
        Me.DataGridViewTextBoxColumn72.HeaderText = "SMOPCreditAC"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "SMOPCreditAmt"
        Me.DataGridViewTextBoxColumn75.HeaderText = "SMOPCreditAmt"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "SExtraAccount"
        Me.DataGridViewTextBoxColumn76.HeaderText = "SExtraAccount"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "SExtraACDetails"
        Me.DataGridViewTextBoxColumn77.HeaderText = "SExtraACDetails"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.ReadOnly = True
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "SExtraAccAmt"
        Me.DataGridViewTextBoxColumn78.HeaderText = "SExtraAccAmt"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "SNetMinExtraAcc"
        Me.DataGridViewTextBoxColumn79.HeaderText = "SNetMinExtraAcc"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "SNarration"
        Me.DataGridViewTextBoxColumn80.HeaderText = "SNarration"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "SImportingStatus"
        Me.DataGridViewTextBoxColumn87.HeaderText = "SImportingStatus"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.ReadOnly = True
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "SSGST"
        Me.DataGridViewTextBoxColumn88.HeaderText = "SSGST"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.ReadOnly = True
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "SCGST"
        Me.DataGridViewTextBoxColumn89.HeaderText = "SCGST"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.ReadOnly = True
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "SIGST"
        Me.DataGridViewTextBoxColumn90.HeaderText = "SIGST"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.ReadOnly = True
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "SCess"
        Me.DataGridViewTextBoxColumn91.HeaderText = "SCess"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.ReadOnly = True
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "SPartyState"
        Me.DataGridViewTextBoxColumn92.HeaderText = "SPartyState"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.ReadOnly = True
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "SStateCode"
        Me.DataGridViewTextBoxColumn93.HeaderText = "SStateCode"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.ReadOnly = True
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "STransactionType"
        Me.DataGridViewTextBoxColumn94.HeaderText = "STransactionType"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.ReadOnly = True
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "SBusinessType"
        Me.DataGridViewTextBoxColumn95.HeaderText = "SBusinessType"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.ReadOnly = True
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "SPrifit"
        Me.DataGridViewTextBoxColumn96.HeaderText = "SPrifit"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.ReadOnly = True
        '
        'iSProfitPer
        '
        Me.iSProfitPer.DataPropertyName = "iSProfitPer"
        Me.iSProfitPer.HeaderText = "iSProfitPer"
        Me.iSProfitPer.Name = "iSProfitPer"
        Me.iSProfitPer.ReadOnly = True
        '
        'iSFreeQty
        '
        Me.iSFreeQty.DataPropertyName = "iSFreeQty"
        Me.iSFreeQty.HeaderText = "iSFreeQty"
        Me.iSFreeQty.Name = "iSFreeQty"
        Me.iSFreeQty.ReadOnly = True
        '
        'iSFreeAmt
        '
        Me.iSFreeAmt.DataPropertyName = "iSFreeAmt"
        Me.iSFreeAmt.HeaderText = "iSFreeAmt"
        Me.iSFreeAmt.Name = "iSFreeAmt"
        Me.iSFreeAmt.ReadOnly = True
        '
        'CLTraSingleRptBindingSource
        '
        Me.CLTraSingleRptBindingSource.DataMember = "CLTraSingleRpt"
        Me.CLTraSingleRptBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.ReportTittleDataGridView.Location = New System.Drawing.Point(35, 14)
        Me.ReportTittleDataGridView.Name = "ReportTittleDataGridView"
        Me.ReportTittleDataGridView.ReadOnly = True
        Me.ReportTittleDataGridView.Size = New System.Drawing.Size(558, 55)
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
        Me.CompanyTBLDataGridView.Location = New System.Drawing.Point(52, 233)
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
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(273, 690)
        Me.Panel2.TabIndex = 389
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel7, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel11, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 34.34783!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.57971!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(273, 690)
        Me.TableLayoutPanel1.TabIndex = 393
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Button19)
        Me.Panel4.Controls.Add(Me.CostingCmb)
        Me.Panel4.Controls.Add(Me.pvtittle)
        Me.Panel4.Controls.Add(Me.allbranchcheck)
        Me.Panel4.Controls.Add(Me.ContTitHead)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Controls.Add(Me.Button10)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.Button12)
        Me.Panel4.Controls.Add(Me.DateTimePicker1)
        Me.Panel4.Controls.Add(Me.VoucherCmb)
        Me.Panel4.Controls.Add(Me.ComboBox4)
        Me.Panel4.Controls.Add(Me.DateTimePicker2)
        Me.Panel4.Controls.Add(Me.ComboBox1)
        Me.Panel4.Controls.Add(Me.ConditionCmb)
        Me.Panel4.Controls.Add(Me.MOPCmb)
        Me.Panel4.Controls.Add(Me.StatusCmb)
        Me.Panel4.Controls.Add(Me.UserCmb)
        Me.Panel4.Controls.Add(Me.EmployeeCmb)
        Me.Panel4.Controls.Add(Me.PartyCombo)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 240)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(267, 274)
        Me.Panel4.TabIndex = 0
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(9, 203)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(91, 21)
        Me.Button19.TabIndex = 408
        Me.Button19.Text = "Costing"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'CostingCmb
        '
        Me.CostingCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CostingCmb.FormattingEnabled = True
        Me.CostingCmb.Items.AddRange(New Object() {"Last Purchase Cost", "Average Cost", "Landed Cost"})
        Me.CostingCmb.Location = New System.Drawing.Point(100, 203)
        Me.CostingCmb.Name = "CostingCmb"
        Me.CostingCmb.Size = New System.Drawing.Size(156, 21)
        Me.CostingCmb.TabIndex = 407
        '
        'allbranchcheck
        '
        Me.allbranchcheck.AutoSize = True
        Me.allbranchcheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.allbranchcheck.FlatAppearance.BorderSize = 0
        Me.allbranchcheck.ForeColor = System.Drawing.Color.White
        Me.allbranchcheck.Location = New System.Drawing.Point(62, 56)
        Me.allbranchcheck.Name = "allbranchcheck"
        Me.allbranchcheck.Size = New System.Drawing.Size(37, 17)
        Me.allbranchcheck.TabIndex = 402
        Me.allbranchcheck.Text = "All"
        Me.allbranchcheck.UseVisualStyleBackColor = False
        '
        'ContTitHead
        '
        Me.ContTitHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ContTitHead.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ContTitHead.FlatAppearance.BorderSize = 0
        Me.ContTitHead.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ContTitHead.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ContTitHead.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ContTitHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContTitHead.ForeColor = System.Drawing.Color.White
        Me.ContTitHead.Location = New System.Drawing.Point(9, 176)
        Me.ContTitHead.Name = "ContTitHead"
        Me.ContTitHead.Size = New System.Drawing.Size(91, 21)
        Me.ContTitHead.TabIndex = 394
        Me.ContTitHead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ContTitHead.UseVisualStyleBackColor = False
        Me.ContTitHead.Visible = False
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
        Me.Button3.Location = New System.Drawing.Point(9, 230)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(248, 30)
        Me.Button3.TabIndex = 383
        Me.Button3.Text = "Show Report"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'MOPCmb
        '
        Me.MOPCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MOPCmb.FormattingEnabled = True
        Me.MOPCmb.Items.AddRange(New Object() {"Cash", "Credit", "Bank", "Mixed"})
        Me.MOPCmb.Location = New System.Drawing.Point(100, 176)
        Me.MOPCmb.Name = "MOPCmb"
        Me.MOPCmb.Size = New System.Drawing.Size(158, 21)
        Me.MOPCmb.TabIndex = 393
        Me.MOPCmb.Visible = False
        '
        'StatusCmb
        '
        Me.StatusCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.StatusCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.StatusCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusCmb.FormattingEnabled = True
        Me.StatusCmb.Items.AddRange(New Object() {"Imported", "Non Imported", "Partially Imported"})
        Me.StatusCmb.Location = New System.Drawing.Point(100, 176)
        Me.StatusCmb.Name = "StatusCmb"
        Me.StatusCmb.Size = New System.Drawing.Size(157, 21)
        Me.StatusCmb.TabIndex = 397
        '
        'UserCmb
        '
        Me.UserCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.UserCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.UserCmb.DataSource = Me.UserAcc2BindingSource
        Me.UserCmb.DisplayMember = "UserName"
        Me.UserCmb.FormattingEnabled = True
        Me.UserCmb.Location = New System.Drawing.Point(100, 176)
        Me.UserCmb.Name = "UserCmb"
        Me.UserCmb.Size = New System.Drawing.Size(158, 21)
        Me.UserCmb.TabIndex = 396
        Me.UserCmb.Visible = False
        '
        'UserAcc2BindingSource
        '
        Me.UserAcc2BindingSource.DataMember = "UserAcc2"
        Me.UserAcc2BindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'EmployeeCmb
        '
        Me.EmployeeCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EmployeeCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EmployeeCmb.DataSource = Me.LedgerHeadTblBindingSource
        Me.EmployeeCmb.DisplayMember = "LedName"
        Me.EmployeeCmb.FormattingEnabled = True
        Me.EmployeeCmb.Location = New System.Drawing.Point(99, 176)
        Me.EmployeeCmb.Name = "EmployeeCmb"
        Me.EmployeeCmb.Size = New System.Drawing.Size(158, 21)
        Me.EmployeeCmb.TabIndex = 395
        Me.EmployeeCmb.Visible = False
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'PartyCombo
        '
        Me.PartyCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.PartyCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PartyCombo.DataSource = Me.LedgerHeadTblBindingSource
        Me.PartyCombo.DisplayMember = "LedName"
        Me.PartyCombo.FormattingEnabled = True
        Me.PartyCombo.Location = New System.Drawing.Point(99, 176)
        Me.PartyCombo.Name = "PartyCombo"
        Me.PartyCombo.Size = New System.Drawing.Size(158, 21)
        Me.PartyCombo.TabIndex = 394
        Me.PartyCombo.Visible = False
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.EmployeeConsoleCmb)
        Me.Panel11.Controls.Add(Me.Button15)
        Me.Panel11.Controls.Add(Me.Button111)
        Me.Panel11.Controls.Add(Me.Button6)
        Me.Panel11.Controls.Add(Me.Button11)
        Me.Panel11.Controls.Add(Me.Button13)
        Me.Panel11.Controls.Add(Me.Button14)
        Me.Panel11.Controls.Add(Me.PartyCmb)
        Me.Panel11.Controls.Add(Me.StatusCombo)
        Me.Panel11.Controls.Add(Me.ComboBox3)
        Me.Panel11.Controls.Add(Me.ComboBox5)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(3, 520)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(267, 167)
        Me.Panel11.TabIndex = 2
        Me.Panel11.Visible = False
        '
        'EmployeeConsoleCmb
        '
        Me.EmployeeConsoleCmb.DataSource = Me.LedgerHeadTblBindingSource1
        Me.EmployeeConsoleCmb.DisplayMember = "LedName"
        Me.EmployeeConsoleCmb.FormattingEnabled = True
        Me.EmployeeConsoleCmb.Location = New System.Drawing.Point(84, 34)
        Me.EmployeeConsoleCmb.Name = "EmployeeConsoleCmb"
        Me.EmployeeConsoleCmb.Size = New System.Drawing.Size(172, 21)
        Me.EmployeeConsoleCmb.TabIndex = 393
        '
        'LedgerHeadTblBindingSource1
        '
        Me.LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(9, 34)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 21)
        Me.Button15.TabIndex = 392
        Me.Button15.Text = "Employee"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button111.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button111.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button111.FlatAppearance.BorderSize = 0
        Me.Button111.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button111.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button111.ForeColor = System.Drawing.Color.White
        Me.Button111.Location = New System.Drawing.Point(9, 141)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(247, 32)
        Me.Button111.TabIndex = 387
        Me.Button111.Text = "Show Report"
        Me.Button111.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(9, 87)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 21)
        Me.Button6.TabIndex = 380
        Me.Button6.Text = "User"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(9, 114)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 21)
        Me.Button11.TabIndex = 379
        Me.Button11.Text = "Status"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(9, 61)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 21)
        Me.Button13.TabIndex = 378
        Me.Button13.Text = "MOP"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(9, 7)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 21)
        Me.Button14.TabIndex = 377
        Me.Button14.Text = "Party"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'PartyCmb
        '
        Me.PartyCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.PartyCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PartyCmb.DataSource = Me.LedgerHeadTblBindingSource
        Me.PartyCmb.DisplayMember = "LedName"
        Me.PartyCmb.FormattingEnabled = True
        Me.PartyCmb.Location = New System.Drawing.Point(84, 7)
        Me.PartyCmb.Name = "PartyCmb"
        Me.PartyCmb.Size = New System.Drawing.Size(172, 21)
        Me.PartyCmb.TabIndex = 376
        '
        'StatusCombo
        '
        Me.StatusCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.StatusCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.StatusCombo.FormattingEnabled = True
        Me.StatusCombo.Items.AddRange(New Object() {"Imported", "Non Imported", "Partially Imported"})
        Me.StatusCombo.Location = New System.Drawing.Point(84, 114)
        Me.StatusCombo.Name = "StatusCombo"
        Me.StatusCombo.Size = New System.Drawing.Size(172, 21)
        Me.StatusCombo.TabIndex = 375
        '
        'ComboBox3
        '
        Me.ComboBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox3.DataSource = Me.UserAcc2BindingSource
        Me.ComboBox3.DisplayMember = "UserName"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(84, 87)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(172, 21)
        Me.ComboBox3.TabIndex = 373
        '
        'ComboBox5
        '
        Me.ComboBox5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Cash", "Credit", "Bank", "Mixed"})
        Me.ComboBox5.Location = New System.Drawing.Point(84, 61)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(172, 21)
        Me.ComboBox5.TabIndex = 374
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
        Me.Panel5.Location = New System.Drawing.Point(273, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1257, 690)
        Me.Panel5.TabIndex = 394
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.Controls.Add(Me.logopnl)
        Me.Panel8.Controls.Add(Me.TransactionSingleTBLDataGridView)
        Me.Panel8.Controls.Add(Me.ReportViewer1)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 59)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1257, 516)
        Me.Panel8.TabIndex = 394
        '
        'logopnl
        '
        Me.logopnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.logopnl.Image = CType(resources.GetObject("logopnl.Image"), System.Drawing.Image)
        Me.logopnl.Location = New System.Drawing.Point(0, 0)
        Me.logopnl.Name = "logopnl"
        Me.logopnl.Size = New System.Drawing.Size(1257, 516)
        Me.logopnl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.logopnl.TabIndex = 396
        Me.logopnl.TabStop = False
        Me.logopnl.WaitOnLoad = True
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TransactionSingleTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionSingleTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.TransactionSingleTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.MSNonTaxableValue, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn86, Me.MSSgstTotal, Me.MSCgstTotal, Me.MSIgstTotal, Me.MSCessTotal, Me.MSPartyState, Me.MSPartyStateCode, Me.MSGSTTransactonType, Me.MSGSTBusinessType, Me.DataGridViewTextBoxColumn40, Me.MSProfitPer, Me.MSFreeQty, Me.MSFreeAmt, Me.MSTotalLastCost, Me.MSTotalAverageCost, Me.MSTotalLandingCost})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionSingleTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle18
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(25, 30)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        Me.TransactionSingleTBLDataGridView.ReadOnly = True
        Me.TransactionSingleTBLDataGridView.RowHeadersVisible = False
        Me.TransactionSingleTBLDataGridView.RowTemplate.Height = 26
        Me.TransactionSingleTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(519, 176)
        Me.TransactionSingleTBLDataGridView.TabIndex = 398
        Me.TransactionSingleTBLDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "MSVoucherName"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "MSVoucherType"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Voucher Type"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "MSBranch"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "MSDestinationBranch"
        Me.DataGridViewTextBoxColumn85.HeaderText = "Dest Branch"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Inv No."
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "MSParyt"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "MSTaxNo"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Tax No"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "MSReference"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "MSPriceList"
        Me.DataGridViewTextBoxColumn31.HeaderText = "PriceList"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "MSEmployee"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Employee"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "MSUser"
        Me.DataGridViewTextBoxColumn33.HeaderText = "User"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "MSTotalQty"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Total Qty"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "MSGrandTotal"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn35.HeaderText = "Grand Total"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "MSDiscountTotal"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn36.HeaderText = "Discount"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "MSTaxableAmtTotal"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn37.HeaderText = "Taxable Amt"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'MSNonTaxableValue
        '
        Me.MSNonTaxableValue.DataPropertyName = "MSNonTaxableValue"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.MSNonTaxableValue.DefaultCellStyle = DataGridViewCellStyle4
        Me.MSNonTaxableValue.HeaderText = "Non Taxable Amt"
        Me.MSNonTaxableValue.Name = "MSNonTaxableValue"
        Me.MSNonTaxableValue.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "MSTaxTotal"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn38.HeaderText = "Tax"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "MSNetTotal"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn39.HeaderText = "Net Amount"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "MSModeOfPayment"
        Me.DataGridViewTextBoxColumn41.HeaderText = "MOP"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "MSMOPCashAccount"
        Me.DataGridViewTextBoxColumn42.HeaderText = "MOP Cash AC"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "MSMOPCashAmt"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn43.HeaderText = "MOP Cash Amt"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "MSMOPBankAccount"
        Me.DataGridViewTextBoxColumn44.HeaderText = "MOP Bank AC"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "MSMOPBankAmt"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.DataGridViewTextBoxColumn52.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn52.HeaderText = "MOP Bank Amt"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "MSMOPCreditAccount"
        Me.DataGridViewTextBoxColumn58.HeaderText = "MOP Credit AC"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "MSMOPCreditAmt"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.DataGridViewTextBoxColumn73.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn73.HeaderText = "MOP Credit Amt"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "MSExtraAccounts"
        Me.DataGridViewTextBoxColumn74.HeaderText = "Extra Account"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "MSExtraAccDetails"
        Me.DataGridViewTextBoxColumn81.HeaderText = "Extra AC Details"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "MSExtraAccAmt"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.DataGridViewTextBoxColumn82.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn82.HeaderText = "Extra Acc Amt"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "MSNetMinExtraAcc"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.DataGridViewTextBoxColumn84.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn84.HeaderText = "Net Min Extra Acc"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "MSNarration"
        Me.DataGridViewTextBoxColumn83.HeaderText = "Narration"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "MSProcessStatus"
        Me.DataGridViewTextBoxColumn86.HeaderText = "Importing Status"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        '
        'MSSgstTotal
        '
        Me.MSSgstTotal.DataPropertyName = "MSSgstTotal"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.MSSgstTotal.DefaultCellStyle = DataGridViewCellStyle12
        Me.MSSgstTotal.HeaderText = "S GST"
        Me.MSSgstTotal.Name = "MSSgstTotal"
        Me.MSSgstTotal.ReadOnly = True
        '
        'MSCgstTotal
        '
        Me.MSCgstTotal.DataPropertyName = "MSCgstTotal"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.MSCgstTotal.DefaultCellStyle = DataGridViewCellStyle13
        Me.MSCgstTotal.HeaderText = "C GST"
        Me.MSCgstTotal.Name = "MSCgstTotal"
        Me.MSCgstTotal.ReadOnly = True
        '
        'MSIgstTotal
        '
        Me.MSIgstTotal.DataPropertyName = "MSIgstTotal"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.MSIgstTotal.DefaultCellStyle = DataGridViewCellStyle14
        Me.MSIgstTotal.HeaderText = "I GST"
        Me.MSIgstTotal.Name = "MSIgstTotal"
        Me.MSIgstTotal.ReadOnly = True
        '
        'MSCessTotal
        '
        Me.MSCessTotal.DataPropertyName = "MSCessTotal"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.MSCessTotal.DefaultCellStyle = DataGridViewCellStyle15
        Me.MSCessTotal.HeaderText = "Cess"
        Me.MSCessTotal.Name = "MSCessTotal"
        Me.MSCessTotal.ReadOnly = True
        '
        'MSPartyState
        '
        Me.MSPartyState.DataPropertyName = "MSPartyState"
        Me.MSPartyState.HeaderText = "Party State"
        Me.MSPartyState.Name = "MSPartyState"
        Me.MSPartyState.ReadOnly = True
        '
        'MSPartyStateCode
        '
        Me.MSPartyStateCode.DataPropertyName = "MSPartyStateCode"
        Me.MSPartyStateCode.HeaderText = "State Code"
        Me.MSPartyStateCode.Name = "MSPartyStateCode"
        Me.MSPartyStateCode.ReadOnly = True
        '
        'MSGSTTransactonType
        '
        Me.MSGSTTransactonType.DataPropertyName = "MSGSTTransactonType"
        Me.MSGSTTransactonType.HeaderText = "Transaction Type"
        Me.MSGSTTransactonType.Name = "MSGSTTransactonType"
        Me.MSGSTTransactonType.ReadOnly = True
        '
        'MSGSTBusinessType
        '
        Me.MSGSTBusinessType.DataPropertyName = "MSGSTBusinessType"
        Me.MSGSTBusinessType.HeaderText = "Business Type"
        Me.MSGSTBusinessType.Name = "MSGSTBusinessType"
        Me.MSGSTBusinessType.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "MSProfitTotal"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.DataGridViewTextBoxColumn40.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn40.HeaderText = "Profit"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'MSProfitPer
        '
        Me.MSProfitPer.DataPropertyName = "MSProfitPer"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "n2"
        Me.MSProfitPer.DefaultCellStyle = DataGridViewCellStyle17
        Me.MSProfitPer.HeaderText = "Profit %"
        Me.MSProfitPer.Name = "MSProfitPer"
        Me.MSProfitPer.ReadOnly = True
        '
        'MSFreeQty
        '
        Me.MSFreeQty.DataPropertyName = "MSFreeQty"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "n2"
        Me.MSFreeQty.DefaultCellStyle = DataGridViewCellStyle19
        Me.MSFreeQty.HeaderText = "Free Qty"
        Me.MSFreeQty.Name = "MSFreeQty"
        Me.MSFreeQty.ReadOnly = True
        '
        'MSFreeAmt
        '
        Me.MSFreeAmt.DataPropertyName = "MSFreeAmt"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.MSFreeAmt.DefaultCellStyle = DataGridViewCellStyle20
        Me.MSFreeAmt.HeaderText = "Free Amt"
        Me.MSFreeAmt.Name = "MSFreeAmt"
        Me.MSFreeAmt.ReadOnly = True
        '
        'MSTotalLastCost
        '
        Me.MSTotalLastCost.DataPropertyName = "MSTotalLastCost"
        Me.MSTotalLastCost.HeaderText = "TotalLastCost"
        Me.MSTotalLastCost.Name = "MSTotalLastCost"
        Me.MSTotalLastCost.ReadOnly = True
        '
        'MSTotalAverageCost
        '
        Me.MSTotalAverageCost.DataPropertyName = "MSTotalAverageCost"
        Me.MSTotalAverageCost.HeaderText = "TotalAverageCost"
        Me.MSTotalAverageCost.Name = "MSTotalAverageCost"
        Me.MSTotalAverageCost.ReadOnly = True
        '
        'MSTotalLandingCost
        '
        Me.MSTotalLandingCost.DataPropertyName = "MSTotalLandingCost"
        Me.MSTotalLandingCost.HeaderText = "TotalLandingCost"
        Me.MSTotalLandingCost.Name = "MSTotalLandingCost"
        Me.MSTotalLandingCost.ReadOnly = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        ReportDataSource1.Name = "CompanyHead"
        ReportDataSource1.Value = Me.CompanyTBLBindingSource
        ReportDataSource2.Name = "ReportTittle"
        ReportDataSource2.Value = Me.ReportTittleBindingSource
        ReportDataSource3.Name = "TransactionSingle"
        ReportDataSource3.Value = Me.TransactionSingleTBLBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.BillWiseTransactions.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(586, 54)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(588, 182)
        Me.ReportViewer1.TabIndex = 392
        Me.ReportViewer1.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.Panel12)
        Me.Panel6.Controls.Add(Me.Panel3)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(0, 575)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1257, 115)
        Me.Panel6.TabIndex = 393
        Me.Panel6.Visible = False
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label3)
        Me.Panel12.Controls.Add(Me.ProfitLBL)
        Me.Panel12.Controls.Add(Me.Label10)
        Me.Panel12.Controls.Add(Me.extraaccamt)
        Me.Panel12.Controls.Add(Me.Label23)
        Me.Panel12.Controls.Add(Me.Label24)
        Me.Panel12.Controls.Add(Me.Label25)
        Me.Panel12.Controls.Add(Me.cashamt)
        Me.Panel12.Controls.Add(Me.creditamt)
        Me.Panel12.Controls.Add(Me.bankamt)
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
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel12.Location = New System.Drawing.Point(25, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(734, 115)
        Me.Panel12.TabIndex = 393
        Me.Panel12.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.Location = New System.Drawing.Point(9, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 16)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Profit"
        '
        'ProfitLBL
        '
        Me.ProfitLBL.BackColor = System.Drawing.Color.Gainsboro
        Me.ProfitLBL.Location = New System.Drawing.Point(107, 91)
        Me.ProfitLBL.Name = "ProfitLBL"
        Me.ProfitLBL.Size = New System.Drawing.Size(129, 16)
        Me.ProfitLBL.TabIndex = 39
        Me.ProfitLBL.Text = "0.00"
        Me.ProfitLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Gainsboro
        Me.Label10.Location = New System.Drawing.Point(9, 74)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 16)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "Extra Accounts"
        '
        'extraaccamt
        '
        Me.extraaccamt.BackColor = System.Drawing.Color.Gainsboro
        Me.extraaccamt.Location = New System.Drawing.Point(107, 74)
        Me.extraaccamt.Name = "extraaccamt"
        Me.extraaccamt.Size = New System.Drawing.Size(129, 16)
        Me.extraaccamt.TabIndex = 37
        Me.extraaccamt.Text = "0.00"
        Me.extraaccamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Gainsboro
        Me.Label23.Location = New System.Drawing.Point(9, 49)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(98, 16)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "Credit"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Gainsboro
        Me.Label24.Location = New System.Drawing.Point(9, 32)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(98, 16)
        Me.Label24.TabIndex = 35
        Me.Label24.Text = "Card/Online/Bank"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Gainsboro
        Me.Label25.Location = New System.Drawing.Point(9, 15)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(98, 16)
        Me.Label25.TabIndex = 34
        Me.Label25.Text = "Cash"
        '
        'cashamt
        '
        Me.cashamt.BackColor = System.Drawing.Color.Gainsboro
        Me.cashamt.Location = New System.Drawing.Point(107, 15)
        Me.cashamt.Name = "cashamt"
        Me.cashamt.Size = New System.Drawing.Size(129, 16)
        Me.cashamt.TabIndex = 32
        Me.cashamt.Text = "0.00"
        Me.cashamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'creditamt
        '
        Me.creditamt.BackColor = System.Drawing.Color.Gainsboro
        Me.creditamt.Location = New System.Drawing.Point(107, 49)
        Me.creditamt.Name = "creditamt"
        Me.creditamt.Size = New System.Drawing.Size(129, 16)
        Me.creditamt.TabIndex = 31
        Me.creditamt.Text = "0.00"
        Me.creditamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bankamt
        '
        Me.bankamt.BackColor = System.Drawing.Color.Gainsboro
        Me.bankamt.Location = New System.Drawing.Point(107, 32)
        Me.bankamt.Name = "bankamt"
        Me.bankamt.Size = New System.Drawing.Size(129, 16)
        Me.bankamt.TabIndex = 30
        Me.bankamt.Text = "0.00"
        Me.bankamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Gainsboro
        Me.Label12.Location = New System.Drawing.Point(254, 91)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(98, 16)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Total GST"
        '
        'totalgst
        '
        Me.totalgst.BackColor = System.Drawing.Color.Gainsboro
        Me.totalgst.Location = New System.Drawing.Point(352, 91)
        Me.totalgst.Name = "totalgst"
        Me.totalgst.Size = New System.Drawing.Size(129, 16)
        Me.totalgst.TabIndex = 28
        Me.totalgst.Text = "0.00"
        Me.totalgst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Gainsboro
        Me.Label14.Location = New System.Drawing.Point(254, 74)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 16)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "CESS"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Gainsboro
        Me.Label15.Location = New System.Drawing.Point(254, 57)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 16)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "IGST"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Gainsboro
        Me.Label16.Location = New System.Drawing.Point(254, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(98, 16)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "CGST"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Gainsboro
        Me.Label17.Location = New System.Drawing.Point(254, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(98, 16)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "SGST"
        '
        'cesstxt
        '
        Me.cesstxt.BackColor = System.Drawing.Color.Gainsboro
        Me.cesstxt.Location = New System.Drawing.Point(352, 74)
        Me.cesstxt.Name = "cesstxt"
        Me.cesstxt.Size = New System.Drawing.Size(129, 16)
        Me.cesstxt.TabIndex = 23
        Me.cesstxt.Text = "0.00"
        Me.cesstxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sgst
        '
        Me.sgst.BackColor = System.Drawing.Color.Gainsboro
        Me.sgst.Location = New System.Drawing.Point(352, 23)
        Me.sgst.Name = "sgst"
        Me.sgst.Size = New System.Drawing.Size(129, 16)
        Me.sgst.TabIndex = 22
        Me.sgst.Text = "0.00"
        Me.sgst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'igsttxt
        '
        Me.igsttxt.BackColor = System.Drawing.Color.Gainsboro
        Me.igsttxt.Location = New System.Drawing.Point(352, 57)
        Me.igsttxt.Name = "igsttxt"
        Me.igsttxt.Size = New System.Drawing.Size(129, 16)
        Me.igsttxt.TabIndex = 21
        Me.igsttxt.Text = "0.00"
        Me.igsttxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cgst
        '
        Me.cgst.BackColor = System.Drawing.Color.Gainsboro
        Me.cgst.Location = New System.Drawing.Point(352, 40)
        Me.cgst.Name = "cgst"
        Me.cgst.Size = New System.Drawing.Size(129, 16)
        Me.cgst.TabIndex = 20
        Me.cgst.Text = "0.00"
        Me.cgst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.Location = New System.Drawing.Point(495, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 16)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Net Amount"
        '
        'netamt
        '
        Me.netamt.BackColor = System.Drawing.Color.Gainsboro
        Me.netamt.Location = New System.Drawing.Point(593, 91)
        Me.netamt.Name = "netamt"
        Me.netamt.Size = New System.Drawing.Size(129, 16)
        Me.netamt.TabIndex = 18
        Me.netamt.Text = "0.00"
        Me.netamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.Location = New System.Drawing.Point(495, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 16)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "TAX"
        '
        'taxtxt
        '
        Me.taxtxt.BackColor = System.Drawing.Color.Gainsboro
        Me.taxtxt.Location = New System.Drawing.Point(593, 74)
        Me.taxtxt.Name = "taxtxt"
        Me.taxtxt.Size = New System.Drawing.Size(129, 16)
        Me.taxtxt.TabIndex = 16
        Me.taxtxt.Text = "0.00"
        Me.taxtxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.Label9.Location = New System.Drawing.Point(495, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 16)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Non Taxable Value"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.Location = New System.Drawing.Point(495, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Taxable Value"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.Location = New System.Drawing.Point(495, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 16)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Discount"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.Location = New System.Drawing.Point(495, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Grand Total"
        '
        'nontaxabletxt
        '
        Me.nontaxabletxt.BackColor = System.Drawing.Color.Gainsboro
        Me.nontaxabletxt.Location = New System.Drawing.Point(593, 57)
        Me.nontaxabletxt.Name = "nontaxabletxt"
        Me.nontaxabletxt.Size = New System.Drawing.Size(129, 16)
        Me.nontaxabletxt.TabIndex = 11
        Me.nontaxabletxt.Text = "0.00"
        Me.nontaxabletxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grandtotaltxt
        '
        Me.grandtotaltxt.BackColor = System.Drawing.Color.Gainsboro
        Me.grandtotaltxt.Location = New System.Drawing.Point(593, 6)
        Me.grandtotaltxt.Name = "grandtotaltxt"
        Me.grandtotaltxt.Size = New System.Drawing.Size(129, 16)
        Me.grandtotaltxt.TabIndex = 10
        Me.grandtotaltxt.Text = "0.00"
        Me.grandtotaltxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'taxabletxt
        '
        Me.taxabletxt.BackColor = System.Drawing.Color.Gainsboro
        Me.taxabletxt.Location = New System.Drawing.Point(593, 40)
        Me.taxabletxt.Name = "taxabletxt"
        Me.taxabletxt.Size = New System.Drawing.Size(129, 16)
        Me.taxabletxt.TabIndex = 9
        Me.taxabletxt.Text = "0.00"
        Me.taxabletxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'discoundtxt
        '
        Me.discoundtxt.BackColor = System.Drawing.Color.Gainsboro
        Me.discoundtxt.Location = New System.Drawing.Point(593, 23)
        Me.discoundtxt.Name = "discoundtxt"
        Me.discoundtxt.Size = New System.Drawing.Size(129, 16)
        Me.discoundtxt.TabIndex = 8
        Me.discoundtxt.Text = "0.00"
        Me.discoundtxt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.pttempsettlink)
        Me.Panel3.Controls.Add(Me.Button53)
        Me.Panel3.Controls.Add(Me.pvtemplatepreviewbtn)
        Me.Panel3.Controls.Add(Me.pvtemplatescmb)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(759, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(498, 115)
        Me.Panel3.TabIndex = 391
        Me.Panel3.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(20, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 21)
        Me.Label1.TabIndex = 394
        Me.Label1.Text = "Select A Template  >>"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReDesignTemplateToolStripMenuItem, Me.ImportNewTemplatesFromStoreToolStripMenuItem, Me.ImportTemplatesFromFileToolStripMenuItem, Me.CopyTemplateToolStripMenuItem, Me.DeleteTemplateToolStripMenuItem, Me.RefreshTemplateToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(256, 136)
        '
        'ReDesignTemplateToolStripMenuItem
        '
        Me.ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem"
        Me.ReDesignTemplateToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ReDesignTemplateToolStripMenuItem.Text = "Re-Design Template"
        '
        'ImportNewTemplatesFromStoreToolStripMenuItem
        '
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Name = "ImportNewTemplatesFromStoreToolStripMenuItem"
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Text = "Import New Templates From Store"
        '
        'ImportTemplatesFromFileToolStripMenuItem
        '
        Me.ImportTemplatesFromFileToolStripMenuItem.Name = "ImportTemplatesFromFileToolStripMenuItem"
        Me.ImportTemplatesFromFileToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ImportTemplatesFromFileToolStripMenuItem.Text = "Import Templates From File"
        '
        'CopyTemplateToolStripMenuItem
        '
        Me.CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem"
        Me.CopyTemplateToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.CopyTemplateToolStripMenuItem.Text = "Copy Template"
        '
        'DeleteTemplateToolStripMenuItem
        '
        Me.DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem"
        Me.DeleteTemplateToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.DeleteTemplateToolStripMenuItem.Text = "Delete Template"
        '
        'RefreshTemplateToolStripMenuItem
        '
        Me.RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem"
        Me.RefreshTemplateToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.RefreshTemplateToolStripMenuItem.Text = "Refresh Template"
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'UserAcc2TableAdapter
        '
        Me.UserAcc2TableAdapter.ClearBeforeFill = True
        '
        'ItemHeadTblTableAdapter
        '
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
        '
        'TransactionSingleTBLTableAdapter
        '
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
        '
        'FillByMSVoucherNameDateRangeToolStrip
        '
        Me.FillByMSVoucherNameDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSVoucherNameToolStripLabel, Me.MSVoucherNameToolStripTextBox, Me.MSDateToolStripLabel, Me.MSDateToolStripTextBox, Me.MSDate2ToolStripLabel, Me.MSDate2ToolStripTextBox, Me.FillByMSVoucherNameDateRangeToolStripButton})
        Me.FillByMSVoucherNameDateRangeToolStrip.Location = New System.Drawing.Point(273, 0)
        Me.FillByMSVoucherNameDateRangeToolStrip.Name = "FillByMSVoucherNameDateRangeToolStrip"
        Me.FillByMSVoucherNameDateRangeToolStrip.Size = New System.Drawing.Size(1025, 25)
        Me.FillByMSVoucherNameDateRangeToolStrip.TabIndex = 397
        Me.FillByMSVoucherNameDateRangeToolStrip.Text = "FillByMSVoucherNameDateRangeToolStrip"
        Me.FillByMSVoucherNameDateRangeToolStrip.Visible = False
        '
        'MSVoucherNameToolStripLabel
        '
        Me.MSVoucherNameToolStripLabel.Name = "MSVoucherNameToolStripLabel"
        Me.MSVoucherNameToolStripLabel.Size = New System.Drawing.Size(102, 22)
        Me.MSVoucherNameToolStripLabel.Text = "MSVoucherName:"
        '
        'MSVoucherNameToolStripTextBox
        '
        Me.MSVoucherNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherNameToolStripTextBox.Name = "MSVoucherNameToolStripTextBox"
        Me.MSVoucherNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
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
        'FillByMSVoucherNameDateRangeToolStripButton
        '
        Me.FillByMSVoucherNameDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSVoucherNameDateRangeToolStripButton.Name = "FillByMSVoucherNameDateRangeToolStripButton"
        Me.FillByMSVoucherNameDateRangeToolStripButton.Size = New System.Drawing.Size(188, 22)
        Me.FillByMSVoucherNameDateRangeToolStripButton.Text = "FillByMSVoucherNameDateRange"
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'CLTraSingleRptTableAdapter
        '
        Me.CLTraSingleRptTableAdapter.ClearBeforeFill = True
        '
        'ProfitBillWiseTransactionReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1530, 690)
        Me.Controls.Add(Me.FillByMSVoucherNameDateRangeToolStrip)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.FillByDateRangeToolStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ProfitBillWiseTransactionReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ItemWiseTransactionReport"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByDateRangeToolStrip.ResumeLayout(False)
        Me.FillByDateRangeToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.CLTraSingleRptDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLTraSingleRptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.logopnl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.FillByMSVoucherNameDateRangeToolStrip.ResumeLayout(False)
        Me.FillByMSVoucherNameDateRangeToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
