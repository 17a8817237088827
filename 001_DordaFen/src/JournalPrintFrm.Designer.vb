Partial Class JournalPrintFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label1 As System.Windows.Forms.Label
        Dim MasterVoucherLabel As System.Windows.Forms.Label
        Dim MasterVCNoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JournalPrintFrm))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerVoucherTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BVSettleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CompanyTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.savebttn = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PrintHeightTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PageSizeTemplateComboBox = New System.Windows.Forms.ComboBox()
        Me.PrintPageSizeComboBox = New System.Windows.Forms.ComboBox()
        Me.PrintWidthTextBox = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PageSize = New System.Windows.Forms.CheckBox()
        Me.PrintTools = New System.Windows.Forms.CheckBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ViewReport = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MasterVCNoTextBox = New System.Windows.Forms.TextBox()
        Me.MasterVoucherTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LedgerVoucherTBLDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherSettingTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.VcNameTxt = New System.Windows.Forms.TextBox()
        Me.VcNoTxt = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FillByLedSinVoucherNoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedSinVoucherNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinVoucherNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedSinVoucherNoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReDesignTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportNewTemplatesFromStoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportTemplatesFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PageSizeSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.VoucherNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.VoucherNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.VoucherBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.VoucherBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LastINVNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LastINVNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByVoucherNameVoucherBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.VoucherNameToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.VoucherNameToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.VoucherBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.VoucherBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByVoucherNameVoucherBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerVoucherTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter()
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedSinVoucherNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinVoucherNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinVoucherNoToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinVoucherNoToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ComBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ComBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.BVSettleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BVSettleTableAdapter()
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MasterVoucherToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MasterVoucherToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MasterVCNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MasterVCNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.BranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.BranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.previewtimer = New System.Windows.Forms.Timer(Me.components)
        Label1 = New System.Windows.Forms.Label()
        MasterVoucherLabel = New System.Windows.Forms.Label()
        MasterVCNoLabel = New System.Windows.Forms.Label()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BVSettleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CompanyTBLBindingNavigator.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByLedSinVoucherNoToolStrip.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStrip.SuspendLayout()
        Me.FillByVoucherNameVoucherBranchToolStrip.SuspendLayout()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.SuspendLayout()
        Me.FillByBranchToolStrip.SuspendLayout()
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.SuspendLayout()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(6, 5)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(51, 13)
        Label1.TabIndex = 210
        Label1.Text = "Template"
        '
        'MasterVoucherLabel
        '
        MasterVoucherLabel.AutoSize = True
        MasterVoucherLabel.Location = New System.Drawing.Point(16, 143)
        MasterVoucherLabel.Name = "MasterVoucherLabel"
        MasterVoucherLabel.Size = New System.Drawing.Size(85, 13)
        MasterVoucherLabel.TabIndex = 359
        MasterVoucherLabel.Text = "Master Voucher:"
        '
        'MasterVCNoLabel
        '
        MasterVCNoLabel.AutoSize = True
        MasterVCNoLabel.Location = New System.Drawing.Point(28, 169)
        MasterVCNoLabel.Name = "MasterVCNoLabel"
        MasterVCNoLabel.Size = New System.Drawing.Size(73, 13)
        MasterVCNoLabel.TabIndex = 360
        MasterVCNoLabel.Text = "Master VCNo:"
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
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerVoucherTBLBindingSource
        '
        Me.LedgerVoucherTBLBindingSource.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BVSettleBindingSource
        '
        Me.BVSettleBindingSource.DataMember = "BVSettle"
        Me.BVSettleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CompanyTBLBindingNavigator
        '
        Me.CompanyTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CompanyTBLBindingNavigator.BindingSource = Me.CompanyTBLBindingSource
        Me.CompanyTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CompanyTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CompanyTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CompanyTBLBindingNavigatorSaveItem})
        Me.CompanyTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CompanyTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CompanyTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CompanyTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CompanyTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CompanyTBLBindingNavigator.Name = "CompanyTBLBindingNavigator"
        Me.CompanyTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CompanyTBLBindingNavigator.Size = New System.Drawing.Size(1208, 25)
        Me.CompanyTBLBindingNavigator.TabIndex = 0
        Me.CompanyTBLBindingNavigator.Text = "BindingNavigator1"
        Me.CompanyTBLBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CompanyTBLBindingNavigatorSaveItem
        '
        Me.CompanyTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CompanyTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("CompanyTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CompanyTBLBindingNavigatorSaveItem.Name = "CompanyTBLBindingNavigatorSaveItem"
        Me.CompanyTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CompanyTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "CompanyDetails"
        ReportDataSource1.Value = Me.CompanyTBLBindingSource
        ReportDataSource2.Name = "VoucherHeader"
        ReportDataSource2.Value = Me.VoucherSettingTBLBindingSource
        ReportDataSource3.Name = "Table"
        ReportDataSource3.Value = Me.LedgerVoucherTBLBindingSource
        ReportDataSource4.Name = "SettlementDetails"
        ReportDataSource4.Value = Me.BVSettleBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.JournalPrint.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.ShowToolBar = False
        Me.ReportViewer1.Size = New System.Drawing.Size(904, 589)
        Me.ReportViewer1.TabIndex = 344
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Panel8)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(304, 589)
        Me.Panel2.TabIndex = 345
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Controls.Add(Me.Label7)
        Me.Panel8.Controls.Add(Me.savebttn)
        Me.Panel8.Controls.Add(Me.Label6)
        Me.Panel8.Controls.Add(Me.PrintHeightTextBox)
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Controls.Add(Me.PageSizeTemplateComboBox)
        Me.Panel8.Controls.Add(Me.PrintPageSizeComboBox)
        Me.Panel8.Controls.Add(Me.PrintWidthTextBox)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 54)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(304, 10)
        Me.Panel8.TabIndex = 368
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(12, 89)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 20)
        Me.Label8.TabIndex = 366
        Me.Label8.Text = "Height - In"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(12, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 20)
        Me.Label7.TabIndex = 365
        Me.Label7.Text = "Width - In"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'savebttn
        '
        Me.savebttn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.savebttn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.savebttn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.savebttn.FlatAppearance.BorderSize = 0
        Me.savebttn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.savebttn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.savebttn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savebttn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.savebttn.ForeColor = System.Drawing.Color.White
        Me.savebttn.Location = New System.Drawing.Point(12, 114)
        Me.savebttn.Name = "savebttn"
        Me.savebttn.Size = New System.Drawing.Size(277, 25)
        Me.savebttn.TabIndex = 366
        Me.savebttn.Text = "Save"
        Me.savebttn.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(12, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 21)
        Me.Label6.TabIndex = 364
        Me.Label6.Text = "Page Size"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintHeightTextBox
        '
        Me.PrintHeightTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrintHeightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PrintHeight", True))
        Me.PrintHeightTextBox.Location = New System.Drawing.Point(91, 89)
        Me.PrintHeightTextBox.Name = "PrintHeightTextBox"
        Me.PrintHeightTextBox.Size = New System.Drawing.Size(198, 20)
        Me.PrintHeightTextBox.TabIndex = 365
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 21)
        Me.Label5.TabIndex = 363
        Me.Label5.Text = "Page Settings"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PageSizeTemplateComboBox
        '
        Me.PageSizeTemplateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PageSizeTemplate", True))
        Me.PageSizeTemplateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PageSizeTemplateComboBox.FormattingEnabled = True
        Me.PageSizeTemplateComboBox.Items.AddRange(New Object() {"A4", "A5", "Letter", "Custom", "ThermalRoll"})
        Me.PageSizeTemplateComboBox.Location = New System.Drawing.Point(91, 38)
        Me.PageSizeTemplateComboBox.Name = "PageSizeTemplateComboBox"
        Me.PageSizeTemplateComboBox.Size = New System.Drawing.Size(198, 21)
        Me.PageSizeTemplateComboBox.TabIndex = 363
        '
        'PrintPageSizeComboBox
        '
        Me.PrintPageSizeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PrintPageSize", True))
        Me.PrintPageSizeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrintPageSizeComboBox.FormattingEnabled = True
        Me.PrintPageSizeComboBox.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.PrintPageSizeComboBox.Location = New System.Drawing.Point(91, 11)
        Me.PrintPageSizeComboBox.Name = "PrintPageSizeComboBox"
        Me.PrintPageSizeComboBox.Size = New System.Drawing.Size(198, 21)
        Me.PrintPageSizeComboBox.TabIndex = 362
        '
        'PrintWidthTextBox
        '
        Me.PrintWidthTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrintWidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PrintWidth", True))
        Me.PrintWidthTextBox.Location = New System.Drawing.Point(91, 64)
        Me.PrintWidthTextBox.Name = "PrintWidthTextBox"
        Me.PrintWidthTextBox.Size = New System.Drawing.Size(198, 20)
        Me.PrintWidthTextBox.TabIndex = 364
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(304, 54)
        Me.Panel5.TabIndex = 363
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel7.Controls.Add(Me.Button1)
        Me.Panel7.Controls.Add(Me.PageSize)
        Me.Panel7.Controls.Add(Me.PrintTools)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(218, 54)
        Me.Panel7.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 54)
        Me.Button1.TabIndex = 377
        Me.Button1.Text = "Edit"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PageSize
        '
        Me.PageSize.AutoSize = True
        Me.PageSize.ForeColor = System.Drawing.Color.White
        Me.PageSize.Location = New System.Drawing.Point(55, 9)
        Me.PageSize.Name = "PageSize"
        Me.PageSize.Size = New System.Drawing.Size(77, 17)
        Me.PageSize.TabIndex = 0
        Me.PageSize.Text = "Page Size "
        Me.PageSize.UseVisualStyleBackColor = True
        '
        'PrintTools
        '
        Me.PrintTools.AutoSize = True
        Me.PrintTools.ForeColor = System.Drawing.Color.White
        Me.PrintTools.Location = New System.Drawing.Point(55, 30)
        Me.PrintTools.Name = "PrintTools"
        Me.PrintTools.Size = New System.Drawing.Size(93, 17)
        Me.PrintTools.TabIndex = 367
        Me.PrintTools.Text = "Show ToolBar"
        Me.PrintTools.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Button4)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(218, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(86, 54)
        Me.Panel6.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(0, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 54)
        Me.Button4.TabIndex = 217
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Label1)
        Me.Panel4.Controls.Add(Me.LinkLabel2)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.ComboBox2)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 497)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(304, 50)
        Me.Panel4.TabIndex = 362
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel2.Location = New System.Drawing.Point(149, 23)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(45, 13)
        Me.LinkLabel2.TabIndex = 357
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Settings"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(214, 19)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(77, 21)
        Me.Button3.TabIndex = 212
        Me.Button3.Text = "Preview"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(9, 19)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(205, 21)
        Me.ComboBox2.TabIndex = 209
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Red
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(304, 50)
        Me.Label4.TabIndex = 354
        Me.Label4.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ViewReport)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 547)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(304, 42)
        Me.Panel3.TabIndex = 361
        '
        'ViewReport
        '
        Me.ViewReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ViewReport.FlatAppearance.BorderSize = 0
        Me.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReport.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReport.ForeColor = System.Drawing.Color.White
        Me.ViewReport.Location = New System.Drawing.Point(0, 0)
        Me.ViewReport.Name = "ViewReport"
        Me.ViewReport.Size = New System.Drawing.Size(304, 42)
        Me.ViewReport.TabIndex = 214
        Me.ViewReport.Text = "Print"
        Me.ViewReport.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(MasterVCNoLabel)
        Me.Panel1.Controls.Add(Me.MasterVCNoTextBox)
        Me.Panel1.Controls.Add(MasterVoucherLabel)
        Me.Panel1.Controls.Add(Me.MasterVoucherTextBox)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.VcNameTxt)
        Me.Panel1.Controls.Add(Me.VcNoTxt)
        Me.Panel1.Location = New System.Drawing.Point(230, 475)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(41, 10)
        Me.Panel1.TabIndex = 360
        '
        'MasterVCNoTextBox
        '
        Me.MasterVCNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BVSettleBindingSource, "MasterVCNo", True))
        Me.MasterVCNoTextBox.Location = New System.Drawing.Point(107, 166)
        Me.MasterVCNoTextBox.Name = "MasterVCNoTextBox"
        Me.MasterVCNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MasterVCNoTextBox.TabIndex = 361
        '
        'MasterVoucherTextBox
        '
        Me.MasterVoucherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BVSettleBindingSource, "MasterVoucher", True))
        Me.MasterVoucherTextBox.Location = New System.Drawing.Point(107, 140)
        Me.MasterVoucherTextBox.Name = "MasterVoucherTextBox"
        Me.MasterVoucherTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MasterVoucherTextBox.TabIndex = 360
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 343
        Me.Label2.Text = "0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LedgerVoucherTBLDataGridView)
        Me.GroupBox1.Controls.Add(Me.VoucherSettingTBLDataGridView)
        Me.GroupBox1.Controls.Add(Me.CompanyTBLDataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(108, 94)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(95, 31)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'LedgerVoucherTBLDataGridView
        '
        Me.LedgerVoucherTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerVoucherTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerVoucherTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105})
        Me.LedgerVoucherTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerVoucherTBLDataGridView.DataSource = Me.LedgerVoucherTBLBindingSource
        Me.LedgerVoucherTBLDataGridView.Location = New System.Drawing.Point(86, 215)
        Me.LedgerVoucherTBLDataGridView.Name = "LedgerVoucherTBLDataGridView"
        Me.LedgerVoucherTBLDataGridView.Size = New System.Drawing.Size(116, 89)
        Me.LedgerVoucherTBLDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "LedSinID"
        Me.DataGridViewTextBoxColumn87.HeaderText = "LedSinID"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.ReadOnly = True
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn88.HeaderText = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn89.HeaderText = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "LedSinBranch"
        Me.DataGridViewTextBoxColumn90.HeaderText = "LedSinBranch"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn91.HeaderText = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn92.HeaderText = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn93.HeaderText = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "LedSinDebitLedger"
        Me.DataGridViewTextBoxColumn94.HeaderText = "LedSinDebitLedger"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "LedSinCreditLedger"
        Me.DataGridViewTextBoxColumn95.HeaderText = "LedSinCreditLedger"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "LedSinGroup"
        Me.DataGridViewTextBoxColumn96.HeaderText = "LedSinGroup"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "LedSinUnder"
        Me.DataGridViewTextBoxColumn97.HeaderText = "LedSinUnder"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "LedSinNarration"
        Me.DataGridViewTextBoxColumn98.HeaderText = "LedSinNarration"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "LedSinAmount"
        Me.DataGridViewTextBoxColumn99.HeaderText = "LedSinAmount"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "LedSinInwords"
        Me.DataGridViewTextBoxColumn100.HeaderText = "LedSinInwords"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "LedSinUser"
        Me.DataGridViewTextBoxColumn101.HeaderText = "LedSinUser"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "LedSinSno"
        Me.DataGridViewTextBoxColumn102.HeaderText = "LedSinSno"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "LedSingGroupLed2"
        Me.DataGridViewTextBoxColumn103.HeaderText = "LedSingGroupLed2"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "LedSingUnderLed2"
        Me.DataGridViewTextBoxColumn104.HeaderText = "LedSingUnderLed2"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "LedSingChqNo"
        Me.DataGridViewTextBoxColumn105.HeaderText = "LedSingChqNo"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        '
        'VoucherSettingTBLDataGridView
        '
        Me.VoucherSettingTBLDataGridView.AllowUserToAddRows = False
        Me.VoucherSettingTBLDataGridView.AutoGenerateColumns = False
        Me.VoucherSettingTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VoucherSettingTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86})
        Me.VoucherSettingTBLDataGridView.DataSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherSettingTBLDataGridView.Location = New System.Drawing.Point(86, 127)
        Me.VoucherSettingTBLDataGridView.Name = "VoucherSettingTBLDataGridView"
        Me.VoucherSettingTBLDataGridView.Size = New System.Drawing.Size(116, 82)
        Me.VoucherSettingTBLDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "VcSetID"
        Me.DataGridViewTextBoxColumn15.HeaderText = "VcSetID"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "VoucherType"
        Me.DataGridViewTextBoxColumn16.HeaderText = "VoucherType"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "VoucherName"
        Me.DataGridViewTextBoxColumn17.HeaderText = "VoucherName"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "WSno"
        Me.DataGridViewTextBoxColumn18.HeaderText = "WSno"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "WItem"
        Me.DataGridViewTextBoxColumn19.HeaderText = "WItem"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "WDefLang"
        Me.DataGridViewTextBoxColumn20.HeaderText = "WDefLang"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "WItemCode"
        Me.DataGridViewTextBoxColumn21.HeaderText = "WItemCode"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "WBarCode"
        Me.DataGridViewTextBoxColumn22.HeaderText = "WBarCode"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "WMode"
        Me.DataGridViewTextBoxColumn23.HeaderText = "WMode"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "WUnit"
        Me.DataGridViewTextBoxColumn24.HeaderText = "WUnit"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "WCategory"
        Me.DataGridViewTextBoxColumn25.HeaderText = "WCategory"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "WManufacurer"
        Me.DataGridViewTextBoxColumn26.HeaderText = "WManufacurer"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "WRack"
        Me.DataGridViewTextBoxColumn27.HeaderText = "WRack"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "WBatchCode"
        Me.DataGridViewTextBoxColumn28.HeaderText = "WBatchCode"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "WExpDate"
        Me.DataGridViewTextBoxColumn29.HeaderText = "WExpDate"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "WTaxClass"
        Me.DataGridViewTextBoxColumn30.HeaderText = "WTaxClass"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "WTaxPer"
        Me.DataGridViewTextBoxColumn31.HeaderText = "WTaxPer"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "WQty"
        Me.DataGridViewTextBoxColumn32.HeaderText = "WQty"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "WRate"
        Me.DataGridViewTextBoxColumn33.HeaderText = "WRate"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "WDiscPerPerQty"
        Me.DataGridViewTextBoxColumn34.HeaderText = "WDiscPerPerQty"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "WDiscAmtPerQty"
        Me.DataGridViewTextBoxColumn35.HeaderText = "WDiscAmtPerQty"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "WTaxablePerQty"
        Me.DataGridViewTextBoxColumn36.HeaderText = "WTaxablePerQty"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "WTaxPerQty"
        Me.DataGridViewTextBoxColumn37.HeaderText = "WTaxPerQty"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "WWithTaxPerQty"
        Me.DataGridViewTextBoxColumn38.HeaderText = "WWithTaxPerQty"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "WSGSTPer"
        Me.DataGridViewTextBoxColumn39.HeaderText = "WSGSTPer"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "WSGSTAmt"
        Me.DataGridViewTextBoxColumn40.HeaderText = "WSGSTAmt"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "WCGSTPer"
        Me.DataGridViewTextBoxColumn41.HeaderText = "WCGSTPer"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "WCGSTAmt"
        Me.DataGridViewTextBoxColumn42.HeaderText = "WCGSTAmt"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "WIGSTPer"
        Me.DataGridViewTextBoxColumn43.HeaderText = "WIGSTPer"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "WIGSTAmt"
        Me.DataGridViewTextBoxColumn44.HeaderText = "WIGSTAmt"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "WCESSPer"
        Me.DataGridViewTextBoxColumn45.HeaderText = "WCESSPer"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "WCESSAmt"
        Me.DataGridViewTextBoxColumn46.HeaderText = "WCESSAmt"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "WGrandTotal"
        Me.DataGridViewTextBoxColumn47.HeaderText = "WGrandTotal"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "WDiscTotal"
        Me.DataGridViewTextBoxColumn48.HeaderText = "WDiscTotal"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "WTaxableTotal"
        Me.DataGridViewTextBoxColumn49.HeaderText = "WTaxableTotal"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "WTaxTotal"
        Me.DataGridViewTextBoxColumn50.HeaderText = "WTaxTotal"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "WNetAmt"
        Me.DataGridViewTextBoxColumn51.HeaderText = "WNetAmt"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "PrintMode"
        Me.DataGridViewTextBoxColumn52.HeaderText = "PrintMode"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "RestrictRePrint"
        Me.DataGridViewTextBoxColumn53.HeaderText = "RestrictRePrint"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "BillDiscount"
        Me.DataGridViewTextBoxColumn54.HeaderText = "BillDiscount"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "ItemDiscountPer"
        Me.DataGridViewTextBoxColumn55.HeaderText = "ItemDiscountPer"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "ItemDiscountAmt"
        Me.DataGridViewTextBoxColumn56.HeaderText = "ItemDiscountAmt"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "ZeroValueVoucherProcess"
        Me.DataGridViewTextBoxColumn57.HeaderText = "ZeroValueVoucherProcess"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "ChaingeVCDateAndTime"
        Me.DataGridViewTextBoxColumn58.HeaderText = "ChaingeVCDateAndTime"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Costing"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Costing"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "SMSAction"
        Me.DataGridViewTextBoxColumn60.HeaderText = "SMSAction"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "SMSText"
        Me.DataGridViewTextBoxColumn61.HeaderText = "SMSText"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "PartySelection"
        Me.DataGridViewTextBoxColumn62.HeaderText = "PartySelection"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "DefaultItemSearchMode"
        Me.DataGridViewTextBoxColumn63.HeaderText = "DefaultItemSearchMode"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "EditRate"
        Me.DataGridViewTextBoxColumn64.HeaderText = "EditRate"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "ZeroValueItemEntry"
        Me.DataGridViewTextBoxColumn65.HeaderText = "ZeroValueItemEntry"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "NegativeStockProcess"
        Me.DataGridViewTextBoxColumn66.HeaderText = "NegativeStockProcess"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "DefaultPrintTemplate"
        Me.DataGridViewTextBoxColumn67.HeaderText = "DefaultPrintTemplate"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "VoucherHead"
        Me.DataGridViewTextBoxColumn68.HeaderText = "VoucherHead"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "VCToHead"
        Me.DataGridViewTextBoxColumn69.HeaderText = "VCToHead"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "VCNoHead"
        Me.DataGridViewTextBoxColumn70.HeaderText = "VCNoHead"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "Prefix"
        Me.DataGridViewTextBoxColumn71.HeaderText = "Prefix"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "Suffix"
        Me.DataGridViewTextBoxColumn72.HeaderText = "Suffix"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "DefPriceList"
        Me.DataGridViewTextBoxColumn73.HeaderText = "DefPriceList"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "DefEmployee"
        Me.DataGridViewTextBoxColumn74.HeaderText = "DefEmployee"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "DefMOP"
        Me.DataGridViewTextBoxColumn75.HeaderText = "DefMOP"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "WSearchItemName"
        Me.DataGridViewTextBoxColumn76.HeaderText = "WSearchItemName"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "WSearchDefLang"
        Me.DataGridViewTextBoxColumn77.HeaderText = "WSearchDefLang"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "WSearchItemCode"
        Me.DataGridViewTextBoxColumn78.HeaderText = "WSearchItemCode"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "WSearchBarcode"
        Me.DataGridViewTextBoxColumn79.HeaderText = "WSearchBarcode"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "WSearchCost"
        Me.DataGridViewTextBoxColumn80.HeaderText = "WSearchCost"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "WSearchRetail"
        Me.DataGridViewTextBoxColumn81.HeaderText = "WSearchRetail"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "WSearchWholeSale"
        Me.DataGridViewTextBoxColumn82.HeaderText = "WSearchWholeSale"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "WSearchMRP"
        Me.DataGridViewTextBoxColumn83.HeaderText = "WSearchMRP"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "VoucherBranch"
        Me.DataGridViewTextBoxColumn84.HeaderText = "VoucherBranch"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "LastINVNo"
        Me.DataGridViewTextBoxColumn85.HeaderText = "LastINVNo"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "TandC"
        Me.DataGridViewTextBoxColumn86.HeaderText = "TandC"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'CompanyTBLDataGridView
        '
        Me.CompanyTBLDataGridView.AutoGenerateColumns = False
        Me.CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CompanyTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.CompanyTBLDataGridView.AllowUserToAddRows = False
        Me.CompanyTBLDataGridView.DataSource = Me.CompanyTBLBindingSource
        Me.CompanyTBLDataGridView.Location = New System.Drawing.Point(86, 34)
        Me.CompanyTBLDataGridView.Name = "CompanyTBLDataGridView"
        Me.CompanyTBLDataGridView.Size = New System.Drawing.Size(116, 87)
        Me.CompanyTBLDataGridView.TabIndex = 1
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
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ComTaxNo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ComTaxNo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ComCountry"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ComCountry"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ComState"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ComState"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ComAddress"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ComAddress"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "ComLogo"
        Me.DataGridViewImageColumn1.HeaderText = "ComLogo"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn7.HeaderText = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ComMajorCur"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ComMajorCur"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ComMinorCur"
        Me.DataGridViewTextBoxColumn9.HeaderText = "ComMinorCur"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ComSymbol"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ComSymbol"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn11.HeaderText = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn12.HeaderText = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn13.HeaderText = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ComBranch"
        Me.DataGridViewTextBoxColumn14.HeaderText = "ComBranch"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'VcNameTxt
        '
        Me.VcNameTxt.Location = New System.Drawing.Point(28, 22)
        Me.VcNameTxt.Name = "VcNameTxt"
        Me.VcNameTxt.Size = New System.Drawing.Size(153, 20)
        Me.VcNameTxt.TabIndex = 359
        '
        'VcNoTxt
        '
        Me.VcNoTxt.Location = New System.Drawing.Point(30, 48)
        Me.VcNoTxt.Name = "VcNoTxt"
        Me.VcNoTxt.Size = New System.Drawing.Size(153, 20)
        Me.VcNoTxt.TabIndex = 358
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'FillByLedSinVoucherNoToolStrip
        '
        Me.FillByLedSinVoucherNoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedSinVoucherNoToolStripLabel, Me.LedSinVoucherNoToolStripTextBox, Me.FillByLedSinVoucherNoToolStripButton})
        Me.FillByLedSinVoucherNoToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedSinVoucherNoToolStrip.Name = "FillByLedSinVoucherNoToolStrip"
        Me.FillByLedSinVoucherNoToolStrip.Size = New System.Drawing.Size(1208, 25)
        Me.FillByLedSinVoucherNoToolStrip.TabIndex = 347
        Me.FillByLedSinVoucherNoToolStrip.Text = "FillByLedSinVoucherNoToolStrip"
        Me.FillByLedSinVoucherNoToolStrip.Visible = False
        '
        'LedSinVoucherNoToolStripLabel
        '
        Me.LedSinVoucherNoToolStripLabel.Name = "LedSinVoucherNoToolStripLabel"
        Me.LedSinVoucherNoToolStripLabel.Size = New System.Drawing.Size(104, 22)
        Me.LedSinVoucherNoToolStripLabel.Text = "LedSinVoucherNo:"
        '
        'LedSinVoucherNoToolStripTextBox
        '
        Me.LedSinVoucherNoToolStripTextBox.Name = "LedSinVoucherNoToolStripTextBox"
        Me.LedSinVoucherNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedSinVoucherNoToolStripButton
        '
        Me.FillByLedSinVoucherNoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedSinVoucherNoToolStripButton.Name = "FillByLedSinVoucherNoToolStripButton"
        Me.FillByLedSinVoucherNoToolStripButton.Size = New System.Drawing.Size(133, 22)
        Me.FillByLedSinVoucherNoToolStripButton.Text = "FillByLedSinVoucherNo"
        '
        'Timer2
        '
        Me.Timer2.Interval = 500
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReDesignTemplateToolStripMenuItem, Me.ImportNewTemplatesFromStoreToolStripMenuItem, Me.ImportTemplatesFromFileToolStripMenuItem, Me.CopyTemplateToolStripMenuItem, Me.DeleteTemplateToolStripMenuItem, Me.RefreshTemplateToolStripMenuItem, Me.ToolStripSeparator1, Me.PageSizeSettingToolStripMenuItem, Me.EditContentsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(255, 186)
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(251, 6)
        '
        'PageSizeSettingToolStripMenuItem
        '
        Me.PageSizeSettingToolStripMenuItem.Name = "PageSizeSettingToolStripMenuItem"
        Me.PageSizeSettingToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.PageSizeSettingToolStripMenuItem.Text = "Page Size Setting"
        '
        'EditContentsToolStripMenuItem
        '
        Me.EditContentsToolStripMenuItem.Name = "EditContentsToolStripMenuItem"
        Me.EditContentsToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.EditContentsToolStripMenuItem.Text = "Edit Contents"
        '
        'FillByVoucherNameVoucherBranchLastINVNoToolStrip
        '
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VoucherNameToolStripLabel, Me.VoucherNameToolStripTextBox, Me.VoucherBranchToolStripLabel, Me.VoucherBranchToolStripTextBox, Me.LastINVNoToolStripLabel, Me.LastINVNoToolStripTextBox, Me.FillByVoucherNameVoucherBranchLastINVNoToolStripButton})
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStrip.Name = "FillByVoucherNameVoucherBranchLastINVNoToolStrip"
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStrip.Size = New System.Drawing.Size(1208, 25)
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStrip.TabIndex = 348
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStrip.Text = "FillByVoucherNameVoucherBranchLastINVNoToolStrip"
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStrip.Visible = False
        '
        'VoucherNameToolStripLabel
        '
        Me.VoucherNameToolStripLabel.Name = "VoucherNameToolStripLabel"
        Me.VoucherNameToolStripLabel.Size = New System.Drawing.Size(85, 22)
        Me.VoucherNameToolStripLabel.Text = "VoucherName:"
        '
        'VoucherNameToolStripTextBox
        '
        Me.VoucherNameToolStripTextBox.Name = "VoucherNameToolStripTextBox"
        Me.VoucherNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'VoucherBranchToolStripLabel
        '
        Me.VoucherBranchToolStripLabel.Name = "VoucherBranchToolStripLabel"
        Me.VoucherBranchToolStripLabel.Size = New System.Drawing.Size(90, 22)
        Me.VoucherBranchToolStripLabel.Text = "VoucherBranch:"
        '
        'VoucherBranchToolStripTextBox
        '
        Me.VoucherBranchToolStripTextBox.Name = "VoucherBranchToolStripTextBox"
        Me.VoucherBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LastINVNoToolStripLabel
        '
        Me.LastINVNoToolStripLabel.Name = "LastINVNoToolStripLabel"
        Me.LastINVNoToolStripLabel.Size = New System.Drawing.Size(66, 22)
        Me.LastINVNoToolStripLabel.Text = "LastINVNo:"
        '
        'LastINVNoToolStripTextBox
        '
        Me.LastINVNoToolStripTextBox.Name = "LastINVNoToolStripTextBox"
        Me.LastINVNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByVoucherNameVoucherBranchLastINVNoToolStripButton
        '
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStripButton.Name = "FillByVoucherNameVoucherBranchLastINVNoToolStripButton"
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStripButton.Size = New System.Drawing.Size(250, 22)
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStripButton.Text = "FillByVoucherNameVoucherBranchLastINVNo"
        '
        'FillByVoucherNameVoucherBranchToolStrip
        '
        Me.FillByVoucherNameVoucherBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VoucherNameToolStripLabel1, Me.VoucherNameToolStripTextBox1, Me.VoucherBranchToolStripLabel1, Me.VoucherBranchToolStripTextBox1, Me.FillByVoucherNameVoucherBranchToolStripButton})
        Me.FillByVoucherNameVoucherBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByVoucherNameVoucherBranchToolStrip.Name = "FillByVoucherNameVoucherBranchToolStrip"
        Me.FillByVoucherNameVoucherBranchToolStrip.Size = New System.Drawing.Size(1208, 25)
        Me.FillByVoucherNameVoucherBranchToolStrip.TabIndex = 349
        Me.FillByVoucherNameVoucherBranchToolStrip.Text = "FillByVoucherNameVoucherBranchToolStrip"
        Me.FillByVoucherNameVoucherBranchToolStrip.Visible = False
        '
        'VoucherNameToolStripLabel1
        '
        Me.VoucherNameToolStripLabel1.Name = "VoucherNameToolStripLabel1"
        Me.VoucherNameToolStripLabel1.Size = New System.Drawing.Size(85, 22)
        Me.VoucherNameToolStripLabel1.Text = "VoucherName:"
        '
        'VoucherNameToolStripTextBox1
        '
        Me.VoucherNameToolStripTextBox1.Name = "VoucherNameToolStripTextBox1"
        Me.VoucherNameToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'VoucherBranchToolStripLabel1
        '
        Me.VoucherBranchToolStripLabel1.Name = "VoucherBranchToolStripLabel1"
        Me.VoucherBranchToolStripLabel1.Size = New System.Drawing.Size(90, 22)
        Me.VoucherBranchToolStripLabel1.Text = "VoucherBranch:"
        '
        'VoucherBranchToolStripTextBox1
        '
        Me.VoucherBranchToolStripTextBox1.Name = "VoucherBranchToolStripTextBox1"
        Me.VoucherBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByVoucherNameVoucherBranchToolStripButton
        '
        Me.FillByVoucherNameVoucherBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByVoucherNameVoucherBranchToolStripButton.Name = "FillByVoucherNameVoucherBranchToolStripButton"
        Me.FillByVoucherNameVoucherBranchToolStripButton.Size = New System.Drawing.Size(194, 22)
        Me.FillByVoucherNameVoucherBranchToolStripButton.Text = "FillByVoucherNameVoucherBranch"
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTBLTableAdapter = Me.CompanyTBLTableAdapter
        Me.TableAdapterManager.CounterClossingTableAdapter = Nothing
        Me.TableAdapterManager.CounterTrSummaryTableAdapter = Nothing
        Me.TableAdapterManager.CounterUserLoginTableAdapter = Nothing
        Me.TableAdapterManager.CountryListTBLTableAdapter = Nothing
        Me.TableAdapterManager.CurrencyHeadTableAdapter = Nothing
        Me.TableAdapterManager.CusTAndCTableAdapter = Nothing
        Me.TableAdapterManager.DataEntryUpdTableAdapter = Nothing
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Me.LedgerVoucherTBLTableAdapter
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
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
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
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
        '
        'LedgerVoucherTBLTableAdapter
        '
        Me.LedgerVoucherTBLTableAdapter.ClearBeforeFill = True
        '
        'VoucherSettingTBLTableAdapter
        '
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        '
        'TransactionSingleTBLTableAdapter
        '
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip
        '
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedSinVoucherNameToolStripLabel, Me.LedSinVoucherNameToolStripTextBox, Me.LedSinBranchToolStripLabel, Me.LedSinBranchToolStripTextBox, Me.LedSinVoucherNoToolStripLabel1, Me.LedSinVoucherNoToolStripTextBox1, Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton})
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Name = "FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip"
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Size = New System.Drawing.Size(1208, 25)
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.TabIndex = 350
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Text = "FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip"
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Visible = False
        '
        'LedSinVoucherNameToolStripLabel
        '
        Me.LedSinVoucherNameToolStripLabel.Name = "LedSinVoucherNameToolStripLabel"
        Me.LedSinVoucherNameToolStripLabel.Size = New System.Drawing.Size(120, 22)
        Me.LedSinVoucherNameToolStripLabel.Text = "LedSinVoucherName:"
        '
        'LedSinVoucherNameToolStripTextBox
        '
        Me.LedSinVoucherNameToolStripTextBox.Name = "LedSinVoucherNameToolStripTextBox"
        Me.LedSinVoucherNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedSinBranchToolStripLabel
        '
        Me.LedSinBranchToolStripLabel.Name = "LedSinBranchToolStripLabel"
        Me.LedSinBranchToolStripLabel.Size = New System.Drawing.Size(82, 22)
        Me.LedSinBranchToolStripLabel.Text = "LedSinBranch:"
        '
        'LedSinBranchToolStripTextBox
        '
        Me.LedSinBranchToolStripTextBox.Name = "LedSinBranchToolStripTextBox"
        Me.LedSinBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedSinVoucherNoToolStripLabel1
        '
        Me.LedSinVoucherNoToolStripLabel1.Name = "LedSinVoucherNoToolStripLabel1"
        Me.LedSinVoucherNoToolStripLabel1.Size = New System.Drawing.Size(104, 22)
        Me.LedSinVoucherNoToolStripLabel1.Text = "LedSinVoucherNo:"
        '
        'LedSinVoucherNoToolStripTextBox1
        '
        Me.LedSinVoucherNoToolStripTextBox1.Name = "LedSinVoucherNoToolStripTextBox1"
        Me.LedSinVoucherNoToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton
        '
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton.Name = "FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton"
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton.Size = New System.Drawing.Size(315, 22)
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton.Text = "FillByLedSinVoucherNameLedSinBranchLedSinVoucherNo"
        '
        'FillByBranchToolStrip
        '
        Me.FillByBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComBranchToolStripLabel, Me.ComBranchToolStripTextBox, Me.FillByBranchToolStripButton})
        Me.FillByBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByBranchToolStrip.Name = "FillByBranchToolStrip"
        Me.FillByBranchToolStrip.Size = New System.Drawing.Size(1208, 25)
        Me.FillByBranchToolStrip.TabIndex = 351
        Me.FillByBranchToolStrip.Text = "FillByBranchToolStrip"
        Me.FillByBranchToolStrip.Visible = False
        '
        'ComBranchToolStripLabel
        '
        Me.ComBranchToolStripLabel.Name = "ComBranchToolStripLabel"
        Me.ComBranchToolStripLabel.Size = New System.Drawing.Size(73, 22)
        Me.ComBranchToolStripLabel.Text = "ComBranch:"
        '
        'ComBranchToolStripTextBox
        '
        Me.ComBranchToolStripTextBox.Name = "ComBranchToolStripTextBox"
        Me.ComBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByBranchToolStripButton
        '
        Me.FillByBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByBranchToolStripButton.Name = "FillByBranchToolStripButton"
        Me.FillByBranchToolStripButton.Size = New System.Drawing.Size(76, 22)
        Me.FillByBranchToolStripButton.Text = "FillByBranch"
        '
        'BVSettleTableAdapter
        '
        Me.BVSettleTableAdapter.ClearBeforeFill = True
        '
        'FillByMasterVoucherMasterVCNoBranchToolStrip
        '
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MasterVoucherToolStripLabel, Me.MasterVoucherToolStripTextBox, Me.MasterVCNoToolStripLabel, Me.MasterVCNoToolStripTextBox, Me.BranchToolStripLabel, Me.BranchToolStripTextBox, Me.FillByMasterVoucherMasterVCNoBranchToolStripButton})
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Name = "FillByMasterVoucherMasterVCNoBranchToolStrip"
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Size = New System.Drawing.Size(1208, 25)
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.TabIndex = 352
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Text = "FillByMasterVoucherMasterVCNoBranchToolStrip"
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Visible = False
        '
        'MasterVoucherToolStripLabel
        '
        Me.MasterVoucherToolStripLabel.Name = "MasterVoucherToolStripLabel"
        Me.MasterVoucherToolStripLabel.Size = New System.Drawing.Size(89, 22)
        Me.MasterVoucherToolStripLabel.Text = "MasterVoucher:"
        '
        'MasterVoucherToolStripTextBox
        '
        Me.MasterVoucherToolStripTextBox.Name = "MasterVoucherToolStripTextBox"
        Me.MasterVoucherToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MasterVCNoToolStripLabel
        '
        Me.MasterVCNoToolStripLabel.Name = "MasterVCNoToolStripLabel"
        Me.MasterVCNoToolStripLabel.Size = New System.Drawing.Size(77, 22)
        Me.MasterVCNoToolStripLabel.Text = "MasterVCNo:"
        '
        'MasterVCNoToolStripTextBox
        '
        Me.MasterVCNoToolStripTextBox.Name = "MasterVCNoToolStripTextBox"
        Me.MasterVCNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'BranchToolStripLabel
        '
        Me.BranchToolStripLabel.Name = "BranchToolStripLabel"
        Me.BranchToolStripLabel.Size = New System.Drawing.Size(47, 22)
        Me.BranchToolStripLabel.Text = "Branch:"
        '
        'BranchToolStripTextBox
        '
        Me.BranchToolStripTextBox.Name = "BranchToolStripTextBox"
        Me.BranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMasterVoucherMasterVCNoBranchToolStripButton
        '
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton.Name = "FillByMasterVoucherMasterVCNoBranchToolStripButton"
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton.Size = New System.Drawing.Size(222, 22)
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton.Text = "FillByMasterVoucherMasterVCNoBranch"
        '
        'LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerMainTBLTableAdapter
        '
        Me.LedgerMainTBLTableAdapter.ClearBeforeFill = True
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Panel10)
        Me.Panel9.Controls.Add(Me.Panel11)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1208, 589)
        Me.Panel9.TabIndex = 353
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.ReportViewer1)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(904, 589)
        Me.Panel10.TabIndex = 0
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Teal
        Me.Panel11.Controls.Add(Me.Panel2)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel11.Location = New System.Drawing.Point(904, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(304, 589)
        Me.Panel11.TabIndex = 1
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 500
        '
        'previewtimer
        '
        Me.previewtimer.Interval = 500
        '
        'JournalPrintFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1208, 589)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.FillByMasterVoucherMasterVCNoBranchToolStrip)
        Me.Controls.Add(Me.FillByVoucherNameVoucherBranchLastINVNoToolStrip)
        Me.Controls.Add(Me.FillByVoucherNameVoucherBranchToolStrip)
        Me.Controls.Add(Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip)
        Me.Controls.Add(Me.FillByBranchToolStrip)
        Me.Controls.Add(Me.FillByLedSinVoucherNoToolStrip)
        Me.Controls.Add(Me.CompanyTBLBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "JournalPrintFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JournalPrintFrm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BVSettleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CompanyTBLBindingNavigator.ResumeLayout(False)
        Me.CompanyTBLBindingNavigator.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByLedSinVoucherNoToolStrip.ResumeLayout(False)
        Me.FillByLedSinVoucherNoToolStrip.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStrip.ResumeLayout(False)
        Me.FillByVoucherNameVoucherBranchLastINVNoToolStrip.PerformLayout()
        Me.FillByVoucherNameVoucherBranchToolStrip.ResumeLayout(False)
        Me.FillByVoucherNameVoucherBranchToolStrip.PerformLayout()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.ResumeLayout(False)
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.PerformLayout()
        Me.FillByBranchToolStrip.ResumeLayout(False)
        Me.FillByBranchToolStrip.PerformLayout()
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.ResumeLayout(False)
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.PerformLayout()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
