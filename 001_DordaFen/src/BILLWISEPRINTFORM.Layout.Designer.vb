Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.PowerPacks
Partial Class BillWisePrintForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim RptBranchLabel As System.Windows.Forms.Label
        Dim RptTittleLabel As System.Windows.Forms.Label
        Dim LedNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BillWisePrintForm))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionSingleTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.TransactionSingleTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CompanyTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.MoreTemplate = New System.Windows.Forms.LinkLabel()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.RptBranchTextBox = New System.Windows.Forms.TextBox()
        Me.RptTittleTextBox = New System.Windows.Forms.TextBox()
        Me.Panel165 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.NinetyOneAbowGrid = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ThirtyOnetToSixtyStart = New System.Windows.Forms.DateTimePicker()
        Me.SixtyoneToNinentyGrid = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ThirtyOnetToSixtyEnd = New System.Windows.Forms.DateTimePicker()
        Me.ThirtyOneToSixtyGrid = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SixtyOneToNinetyStart = New System.Windows.Forms.DateTimePicker()
        Me.ZeroToThirtyStart = New System.Windows.Forms.DateTimePicker()
        Me.zeroToThirtyGrid = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZeroToThirtyEnd = New System.Windows.Forms.DateTimePicker()
        Me.SixtyOneToNinetyEnd = New System.Windows.Forms.DateTimePicker()
        Me.NinetyOneAbowEnd = New System.Windows.Forms.DateTimePicker()
        Me.NinetyOneAbowStart = New System.Windows.Forms.DateTimePicker()
        Me.LedNameTextBox = New System.Windows.Forms.TextBox()
        Me.PartyGroupTxt = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.AllCheck = New System.Windows.Forms.CheckBox()
        Me.BranchCombo = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.StartDate = New System.Windows.Forms.DateTimePicker()
        Me.EndDate = New System.Windows.Forms.DateTimePicker()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerNameLedBranchLedStatusToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.ReportTittleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
        Me.FillByLedLedgerNameLedBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerNameLedBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByLedLedgerNameLedStatusToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedStatusToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedStatusToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerNameLedStatusToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReDesignTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportNewTemplatesFromStoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportTemplatesFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.BVSettleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn169 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn170 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn171 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn172 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn173 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn174 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn175 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BVSettleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TotBillAmt = New System.Windows.Forms.Label()
        Me.TotBalAmt = New System.Windows.Forms.Label()
        Me.TotSettAmt = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.pvtemplagridbtn = New System.Windows.Forms.Button()
        Me.LedgerMainTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn145 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn147 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn149 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn150 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn151 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn152 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn153 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn154 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn155 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn157 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn158 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn159 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn160 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn161 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn162 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn163 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn164 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn165 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn166 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn167 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn168 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SettledVoucher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SettledVoucherNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedOverdueDays = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BVSettleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BVSettleTableAdapter()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PartyTXT = New System.Windows.Forms.Label()
        Me.logopnl = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.showtimer = New System.Windows.Forms.Timer(Me.components)
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.FillByEqlLedNameToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByEqlLedNameToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BlinkTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ToExcel = New System.Windows.Forms.Button()
        RptBranchLabel = New System.Windows.Forms.Label()
        RptTittleLabel = New System.Windows.Forms.Label()
        LedNameLabel = New System.Windows.Forms.Label()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransactionSingleTBLBindingNavigator.SuspendLayout()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel165.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.NinetyOneAbowGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SixtyoneToNinentyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThirtyOneToSixtyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zeroToThirtyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.SuspendLayout()
        Me.FillByLedLedgerNameLedBranchToolStrip.SuspendLayout()
        Me.FillByLedLedgerNameLedStatusToolStrip.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.BVSettleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BVSettleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.logopnl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.FillByEqlLedNameToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'RptBranchLabel
        '
        RptBranchLabel.AutoSize = True
        RptBranchLabel.Location = New System.Drawing.Point(35, 18)
        RptBranchLabel.Name = "RptBranchLabel"
        RptBranchLabel.Size = New System.Drawing.Size(64, 13)
        RptBranchLabel.TabIndex = 350
        RptBranchLabel.Text = "Rpt Branch:"
        '
        'RptTittleLabel
        '
        RptTittleLabel.AutoSize = True
        RptTittleLabel.Location = New System.Drawing.Point(46, 43)
        RptTittleLabel.Name = "RptTittleLabel"
        RptTittleLabel.Size = New System.Drawing.Size(53, 13)
        RptTittleLabel.TabIndex = 351
        RptTittleLabel.Text = "Rpt Tittle:"
        '
        'LedNameLabel
        '
        LedNameLabel.AutoSize = True
        LedNameLabel.Location = New System.Drawing.Point(29, 127)
        LedNameLabel.Name = "LedNameLabel"
        LedNameLabel.Size = New System.Drawing.Size(59, 13)
        LedNameLabel.TabIndex = 569
        LedNameLabel.Text = "Led Name:"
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
        'LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerMainTBLBindingSource1
        '
        Me.LedgerMainTBLBindingSource1.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerMainTBLBindingSource2
        '
        Me.LedgerMainTBLBindingSource2.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource2.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerMainTBLBindingSource3
        '
        Me.LedgerMainTBLBindingSource3.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource3.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerMainTBLBindingSource4
        '
        Me.LedgerMainTBLBindingSource4.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource4.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionSingleTBLBindingNavigator
        '
        Me.TransactionSingleTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TransactionSingleTBLBindingNavigator.BindingSource = Me.TransactionSingleTBLBindingSource
        Me.TransactionSingleTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TransactionSingleTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TransactionSingleTBLBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.TransactionSingleTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TransactionSingleTBLBindingNavigatorSaveItem})
        Me.TransactionSingleTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TransactionSingleTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TransactionSingleTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TransactionSingleTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TransactionSingleTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TransactionSingleTBLBindingNavigator.Name = "TransactionSingleTBLBindingNavigator"
        Me.TransactionSingleTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TransactionSingleTBLBindingNavigator.Size = New System.Drawing.Size(801, 25)
        Me.TransactionSingleTBLBindingNavigator.TabIndex = 0
        Me.TransactionSingleTBLBindingNavigator.Text = "BindingNavigator1"
        Me.TransactionSingleTBLBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(24, 22)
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
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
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
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TransactionSingleTBLBindingNavigatorSaveItem
        '
        Me.TransactionSingleTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("TransactionSingleTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Name = "TransactionSingleTBLBindingNavigatorSaveItem"
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(24, 22)
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CompanyTBLDataGridView
        '
        Me.CompanyTBLDataGridView.AutoGenerateColumns = False
        Me.CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CompanyTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61})
        Me.CompanyTBLDataGridView.DataSource = Me.CompanyTBLBindingSource
        Me.CompanyTBLDataGridView.Location = New System.Drawing.Point(225, 18)
        Me.CompanyTBLDataGridView.Name = "CompanyTBLDataGridView"
        Me.CompanyTBLDataGridView.RowHeadersWidth = 51
        Me.CompanyTBLDataGridView.Size = New System.Drawing.Size(135, 50)
        Me.CompanyTBLDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "ComID"
        Me.DataGridViewTextBoxColumn48.HeaderText = "ComID"
        Me.DataGridViewTextBoxColumn48.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Width = 125
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "ComName"
        Me.DataGridViewTextBoxColumn49.HeaderText = "ComName"
        Me.DataGridViewTextBoxColumn49.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 125
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "ComTaxNo"
        Me.DataGridViewTextBoxColumn50.HeaderText = "ComTaxNo"
        Me.DataGridViewTextBoxColumn50.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 125
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "ComCountry"
        Me.DataGridViewTextBoxColumn51.HeaderText = "ComCountry"
        Me.DataGridViewTextBoxColumn51.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 125
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "ComState"
        Me.DataGridViewTextBoxColumn52.HeaderText = "ComState"
        Me.DataGridViewTextBoxColumn52.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Width = 125
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "ComAddress"
        Me.DataGridViewTextBoxColumn53.HeaderText = "ComAddress"
        Me.DataGridViewTextBoxColumn53.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Width = 125
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "ComLogo"
        Me.DataGridViewImageColumn1.HeaderText = "ComLogo"
        Me.DataGridViewImageColumn1.MinimumWidth = 6
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 125
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn54.HeaderText = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn54.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Width = 125
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "ComMajorCur"
        Me.DataGridViewTextBoxColumn55.HeaderText = "ComMajorCur"
        Me.DataGridViewTextBoxColumn55.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Width = 125
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "ComMinorCur"
        Me.DataGridViewTextBoxColumn56.HeaderText = "ComMinorCur"
        Me.DataGridViewTextBoxColumn56.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Width = 125
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "ComSymbol"
        Me.DataGridViewTextBoxColumn57.HeaderText = "ComSymbol"
        Me.DataGridViewTextBoxColumn57.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Width = 125
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn58.HeaderText = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn58.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Width = 125
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn59.HeaderText = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn59.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 125
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn60.HeaderText = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn60.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Width = 125
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "ComBranch"
        Me.DataGridViewTextBoxColumn61.HeaderText = "ComBranch"
        Me.DataGridViewTextBoxColumn61.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Width = 125
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(86, 30)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(207, 21)
        Me.ComboBox2.TabIndex = 347
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(11, 191)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(244, 30)
        Me.Button3.TabIndex = 349
        Me.Button3.Text = "Show Report"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'MoreTemplate
        '
        Me.MoreTemplate.AutoSize = True
        Me.MoreTemplate.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MoreTemplate.ForeColor = System.Drawing.Color.White
        Me.MoreTemplate.LinkColor = System.Drawing.Color.Blue
        Me.MoreTemplate.Location = New System.Drawing.Point(229, 34)
        Me.MoreTemplate.Name = "MoreTemplate"
        Me.MoreTemplate.Size = New System.Drawing.Size(45, 13)
        Me.MoreTemplate.TabIndex = 346
        Me.MoreTemplate.TabStop = True
        Me.MoreTemplate.Text = "Settings"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer1.DocumentMapWidth = 24
        ReportDataSource1.Name = "CompanyHead"
        ReportDataSource1.Value = Me.CompanyTBLBindingSource
        ReportDataSource2.Name = "ReportTittle"
        ReportDataSource2.Value = Me.ReportTittleBindingSource
        ReportDataSource3.Name = "Bills"
        ReportDataSource3.Value = Me.LedgerMainTBLBindingSource
        ReportDataSource4.Name = "ZeroToThirty"
        ReportDataSource4.Value = Me.LedgerMainTBLBindingSource1
        ReportDataSource5.Name = "ThirtyoneToSixty"
        ReportDataSource5.Value = Me.LedgerMainTBLBindingSource2
        ReportDataSource6.Name = "SixtyoneToNinenty"
        ReportDataSource6.Value = Me.LedgerMainTBLBindingSource3
        ReportDataSource7.Name = "NinetyoneAbow"
        ReportDataSource7.Value = Me.LedgerMainTBLBindingSource4
        ReportDataSource8.Name = "Party"
        ReportDataSource8.Value = Me.LedgerHeadTblBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DordaFen.BillWise.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(31, 148)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(372, 258)
        Me.ReportViewer1.TabIndex = 350
        '
        'RptBranchTextBox
        '
        Me.RptBranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptBranch", True))
        Me.RptBranchTextBox.Location = New System.Drawing.Point(105, 15)
        Me.RptBranchTextBox.Name = "RptBranchTextBox"
        Me.RptBranchTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RptBranchTextBox.TabIndex = 351
        '
        'RptTittleTextBox
        '
        Me.RptTittleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReportTittleBindingSource, "RptTittle", True))
        Me.RptTittleTextBox.Location = New System.Drawing.Point(105, 40)
        Me.RptTittleTextBox.Name = "RptTittleTextBox"
        Me.RptTittleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RptTittleTextBox.TabIndex = 352
        '
        'Panel165
        '
        Me.Panel165.Controls.Add(LedNameLabel)
        Me.Panel165.Controls.Add(Me.Panel3)
        Me.Panel165.Controls.Add(Me.LedNameTextBox)
        Me.Panel165.Controls.Add(Me.PartyGroupTxt)
        Me.Panel165.Controls.Add(Me.RptBranchTextBox)
        Me.Panel165.Controls.Add(RptTittleLabel)
        Me.Panel165.Controls.Add(RptBranchLabel)
        Me.Panel165.Controls.Add(Me.RptTittleTextBox)
        Me.Panel165.Controls.Add(Me.CompanyTBLDataGridView)
        Me.Panel165.Location = New System.Drawing.Point(3, 3)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(20, 18)
        Me.Panel165.TabIndex = 353
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button8)
        Me.Panel3.Controls.Add(Me.Button9)
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Controls.Add(Me.NinetyOneAbowGrid)
        Me.Panel3.Controls.Add(Me.ThirtyOnetToSixtyStart)
        Me.Panel3.Controls.Add(Me.SixtyoneToNinentyGrid)
        Me.Panel3.Controls.Add(Me.ThirtyOnetToSixtyEnd)
        Me.Panel3.Controls.Add(Me.ThirtyOneToSixtyGrid)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Controls.Add(Me.SixtyOneToNinetyStart)
        Me.Panel3.Controls.Add(Me.ZeroToThirtyStart)
        Me.Panel3.Controls.Add(Me.zeroToThirtyGrid)
        Me.Panel3.Controls.Add(Me.ZeroToThirtyEnd)
        Me.Panel3.Controls.Add(Me.SixtyOneToNinetyEnd)
        Me.Panel3.Controls.Add(Me.NinetyOneAbowEnd)
        Me.Panel3.Controls.Add(Me.NinetyOneAbowStart)
        Me.Panel3.Location = New System.Drawing.Point(29, 78)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(56, 17)
        Me.Panel3.TabIndex = 363
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.CadetBlue
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(517, 137)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(59, 46)
        Me.Button8.TabIndex = 576
        Me.Button8.Text = "31 to 60"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.CadetBlue
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(256, 200)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(59, 46)
        Me.Button9.TabIndex = 577
        Me.Button9.Text = "61 to 90"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.CadetBlue
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(179, 119)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(59, 46)
        Me.Button10.TabIndex = 578
        Me.Button10.Text = "90 abow"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'NinetyOneAbowGrid
        '
        Me.NinetyOneAbowGrid.AutoGenerateColumns = False
        Me.NinetyOneAbowGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NinetyOneAbowGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32})
        Me.NinetyOneAbowGrid.DataSource = Me.LedgerMainTBLBindingSource4
        Me.NinetyOneAbowGrid.Location = New System.Drawing.Point(590, 329)
        Me.NinetyOneAbowGrid.Name = "NinetyOneAbowGrid"
        Me.NinetyOneAbowGrid.Size = New System.Drawing.Size(181, 74)
        Me.NinetyOneAbowGrid.TabIndex = 362
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn32.HeaderText = "LedDate"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'ThirtyOnetToSixtyStart
        '
        Me.ThirtyOnetToSixtyStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ThirtyOnetToSixtyStart.Location = New System.Drawing.Point(403, 137)
        Me.ThirtyOnetToSixtyStart.Name = "ThirtyOnetToSixtyStart"
        Me.ThirtyOnetToSixtyStart.Size = New System.Drawing.Size(109, 20)
        Me.ThirtyOnetToSixtyStart.TabIndex = 359
        '
        'SixtyoneToNinentyGrid
        '
        Me.SixtyoneToNinentyGrid.AutoGenerateColumns = False
        Me.SixtyoneToNinentyGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SixtyoneToNinentyGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31})
        Me.SixtyoneToNinentyGrid.DataSource = Me.LedgerMainTBLBindingSource3
        Me.SixtyoneToNinentyGrid.Location = New System.Drawing.Point(403, 329)
        Me.SixtyoneToNinentyGrid.Name = "SixtyoneToNinentyGrid"
        Me.SixtyoneToNinentyGrid.Size = New System.Drawing.Size(181, 74)
        Me.SixtyoneToNinentyGrid.TabIndex = 361
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn31.HeaderText = "LedDate"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'ThirtyOnetToSixtyEnd
        '
        Me.ThirtyOnetToSixtyEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ThirtyOnetToSixtyEnd.Location = New System.Drawing.Point(403, 163)
        Me.ThirtyOnetToSixtyEnd.Name = "ThirtyOnetToSixtyEnd"
        Me.ThirtyOnetToSixtyEnd.Size = New System.Drawing.Size(109, 20)
        Me.ThirtyOnetToSixtyEnd.TabIndex = 360
        '
        'ThirtyOneToSixtyGrid
        '
        Me.ThirtyOneToSixtyGrid.AutoGenerateColumns = False
        Me.ThirtyOneToSixtyGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ThirtyOneToSixtyGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30})
        Me.ThirtyOneToSixtyGrid.DataSource = Me.LedgerMainTBLBindingSource2
        Me.ThirtyOneToSixtyGrid.Location = New System.Drawing.Point(216, 329)
        Me.ThirtyOneToSixtyGrid.Name = "ThirtyOneToSixtyGrid"
        Me.ThirtyOneToSixtyGrid.Size = New System.Drawing.Size(181, 74)
        Me.ThirtyOneToSixtyGrid.TabIndex = 360
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn30.HeaderText = "LedDate"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.CadetBlue
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(518, 200)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 46)
        Me.Button1.TabIndex = 358
        Me.Button1.Text = "0 to 30"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'SixtyOneToNinetyStart
        '
        Me.SixtyOneToNinetyStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SixtyOneToNinetyStart.Location = New System.Drawing.Point(142, 200)
        Me.SixtyOneToNinetyStart.Name = "SixtyOneToNinetyStart"
        Me.SixtyOneToNinetyStart.Size = New System.Drawing.Size(109, 20)
        Me.SixtyOneToNinetyStart.TabIndex = 361
        '
        'ZeroToThirtyStart
        '
        Me.ZeroToThirtyStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ZeroToThirtyStart.Location = New System.Drawing.Point(403, 200)
        Me.ZeroToThirtyStart.Name = "ZeroToThirtyStart"
        Me.ZeroToThirtyStart.Size = New System.Drawing.Size(109, 20)
        Me.ZeroToThirtyStart.TabIndex = 356
        '
        'zeroToThirtyGrid
        '
        Me.zeroToThirtyGrid.AutoGenerateColumns = False
        Me.zeroToThirtyGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.zeroToThirtyGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn34})
        Me.zeroToThirtyGrid.DataSource = Me.LedgerMainTBLBindingSource1
        Me.zeroToThirtyGrid.Location = New System.Drawing.Point(29, 329)
        Me.zeroToThirtyGrid.Name = "zeroToThirtyGrid"
        Me.zeroToThirtyGrid.Size = New System.Drawing.Size(181, 74)
        Me.zeroToThirtyGrid.TabIndex = 0
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn34.HeaderText = "LedDate"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'ZeroToThirtyEnd
        '
        Me.ZeroToThirtyEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ZeroToThirtyEnd.Location = New System.Drawing.Point(403, 226)
        Me.ZeroToThirtyEnd.Name = "ZeroToThirtyEnd"
        Me.ZeroToThirtyEnd.Size = New System.Drawing.Size(109, 20)
        Me.ZeroToThirtyEnd.TabIndex = 357
        '
        'SixtyOneToNinetyEnd
        '
        Me.SixtyOneToNinetyEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SixtyOneToNinetyEnd.Location = New System.Drawing.Point(142, 226)
        Me.SixtyOneToNinetyEnd.Name = "SixtyOneToNinetyEnd"
        Me.SixtyOneToNinetyEnd.Size = New System.Drawing.Size(109, 20)
        Me.SixtyOneToNinetyEnd.TabIndex = 362
        '
        'NinetyOneAbowEnd
        '
        Me.NinetyOneAbowEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.NinetyOneAbowEnd.Location = New System.Drawing.Point(65, 145)
        Me.NinetyOneAbowEnd.Name = "NinetyOneAbowEnd"
        Me.NinetyOneAbowEnd.Size = New System.Drawing.Size(109, 20)
        Me.NinetyOneAbowEnd.TabIndex = 364
        '
        'NinetyOneAbowStart
        '
        Me.NinetyOneAbowStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.NinetyOneAbowStart.Location = New System.Drawing.Point(65, 119)
        Me.NinetyOneAbowStart.Name = "NinetyOneAbowStart"
        Me.NinetyOneAbowStart.Size = New System.Drawing.Size(109, 20)
        Me.NinetyOneAbowStart.TabIndex = 363
        '
        'LedNameTextBox
        '
        Me.LedNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedName", True))
        Me.LedNameTextBox.Location = New System.Drawing.Point(94, 124)
        Me.LedNameTextBox.Name = "LedNameTextBox"
        Me.LedNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedNameTextBox.TabIndex = 570
        '
        'PartyGroupTxt
        '
        Me.PartyGroupTxt.Location = New System.Drawing.Point(29, 160)
        Me.PartyGroupTxt.Name = "PartyGroupTxt"
        Me.PartyGroupTxt.Size = New System.Drawing.Size(154, 20)
        Me.PartyGroupTxt.TabIndex = 580
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(11, 44)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(138, 17)
        Me.CheckBox1.TabIndex = 588
        Me.CheckBox1.Text = "Show Journal Vouchers"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'AllCheck
        '
        Me.AllCheck.AutoSize = True
        Me.AllCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AllCheck.ForeColor = System.Drawing.Color.White
        Me.AllCheck.Location = New System.Drawing.Point(77, 66)
        Me.AllCheck.Name = "AllCheck"
        Me.AllCheck.Size = New System.Drawing.Size(37, 17)
        Me.AllCheck.TabIndex = 577
        Me.AllCheck.Text = "All"
        Me.AllCheck.UseVisualStyleBackColor = False
        '
        'BranchCombo
        '
        Me.BranchCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BranchCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BranchCombo.BackColor = System.Drawing.Color.White
        Me.BranchCombo.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCombo.DisplayMember = "BranchName"
        Me.BranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchCombo.ForeColor = System.Drawing.Color.Black
        Me.BranchCombo.FormattingEnabled = True
        Me.BranchCombo.Location = New System.Drawing.Point(119, 61)
        Me.BranchCombo.Name = "BranchCombo"
        Me.BranchCombo.Size = New System.Drawing.Size(136, 26)
        Me.BranchCombo.TabIndex = 576
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.Button11.Location = New System.Drawing.Point(11, 61)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(108, 26)
        Me.Button11.TabIndex = 578
        Me.Button11.Text = "Branch"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(11, 159)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(74, 26)
        Me.Button7.TabIndex = 575
        Me.Button7.Text = "End Date"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(13, 30)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(74, 21)
        Me.Button2.TabIndex = 574
        Me.Button2.Text = "Template"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'StartDate
        '
        Me.StartDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDate.Location = New System.Drawing.Point(84, 127)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(171, 26)
        Me.StartDate.TabIndex = 354
        '
        'EndDate
        '
        Me.EndDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDate.Location = New System.Drawing.Point(84, 159)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(171, 26)
        Me.EndDate.TabIndex = 355
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(11, 127)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(74, 26)
        Me.Button6.TabIndex = 573
        Me.Button6.Text = "Start Date"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(273, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1034, 55)
        Me.Panel2.TabIndex = 355
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.ToExcel)
        Me.Panel5.Controls.Add(Me.Button5)
        Me.Panel5.Controls.Add(Me.Button13)
        Me.Panel5.Controls.Add(Me.PrintBtn)
        Me.Panel5.Controls.Add(Me.Button14)
        Me.Panel5.Controls.Add(Me.Panel12)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(430, 55)
        Me.Panel5.TabIndex = 396
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(152, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(45, 45)
        Me.Button5.TabIndex = 455
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button5, "Open Selected Voucher")
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.Location = New System.Drawing.Point(199, 6)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(45, 45)
        Me.Button13.TabIndex = 454
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button13, "Statement Lock")
        Me.Button13.UseVisualStyleBackColor = False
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
        Me.PrintBtn.Location = New System.Drawing.Point(11, 6)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(45, 45)
        Me.PrintBtn.TabIndex = 452
        Me.PrintBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.PrintBtn, "Print Statement")
        Me.PrintBtn.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.Location = New System.Drawing.Point(105, 6)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(45, 45)
        Me.Button14.TabIndex = 453
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button14, "Select Ledger")
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(10, 55)
        Me.Panel12.TabIndex = 448
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Button4)
        Me.Panel10.Controls.Add(Me.CloseBtn)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel10.Location = New System.Drawing.Point(611, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(423, 55)
        Me.Panel10.TabIndex = 395
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(297, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 55)
        Me.Button4.TabIndex = 393
        Me.Button4.Text = "_"
        Me.Button4.UseVisualStyleBackColor = False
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
        Me.CloseBtn.Size = New System.Drawing.Size(84, 55)
        Me.CloseBtn.TabIndex = 392
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.Black
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(267, 26)
        Me.MoveLbl.TabIndex = 443
        Me.MoveLbl.Text = "Statement Of Accounts"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.CadetBlue
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1318, 210)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1307, 726)
        Me.ShapeContainer1.TabIndex = 356
        Me.ShapeContainer1.TabStop = False
        '
        'FillByLedLedgerNameLedBranchLedStatusToolStrip
        '
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel, Me.LedLedgerNameToolStripTextBox, Me.LedBranchToolStripLabel, Me.LedBranchToolStripTextBox, Me.LedStatusToolStripLabel, Me.LedStatusToolStripTextBox, Me.FillByLedLedgerNameLedBranchLedStatusToolStripButton})
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.Name = "FillByLedLedgerNameLedBranchLedStatusToolStrip"
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.Size = New System.Drawing.Size(1309, 25)
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.TabIndex = 357
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.Text = "FillByLedLedgerNameLedBranchLedStatusToolStrip"
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.Visible = False
        '
        'LedLedgerNameToolStripLabel
        '
        Me.LedLedgerNameToolStripLabel.Name = "LedLedgerNameToolStripLabel"
        Me.LedLedgerNameToolStripLabel.Size = New System.Drawing.Size(97, 22)
        Me.LedLedgerNameToolStripLabel.Text = "LedLedgerName:"
        '
        'LedLedgerNameToolStripTextBox
        '
        Me.LedLedgerNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedLedgerNameToolStripTextBox.Name = "LedLedgerNameToolStripTextBox"
        Me.LedLedgerNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedBranchToolStripLabel
        '
        Me.LedBranchToolStripLabel.Name = "LedBranchToolStripLabel"
        Me.LedBranchToolStripLabel.Size = New System.Drawing.Size(66, 22)
        Me.LedBranchToolStripLabel.Text = "LedBranch:"
        '
        'LedBranchToolStripTextBox
        '
        Me.LedBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedBranchToolStripTextBox.Name = "LedBranchToolStripTextBox"
        Me.LedBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedStatusToolStripLabel
        '
        Me.LedStatusToolStripLabel.Name = "LedStatusToolStripLabel"
        Me.LedStatusToolStripLabel.Size = New System.Drawing.Size(61, 22)
        Me.LedStatusToolStripLabel.Text = "LedStatus:"
        '
        'LedStatusToolStripTextBox
        '
        Me.LedStatusToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedStatusToolStripTextBox.Name = "LedStatusToolStripTextBox"
        Me.LedStatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedLedgerNameLedBranchLedStatusToolStripButton
        '
        Me.FillByLedLedgerNameLedBranchLedStatusToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerNameLedBranchLedStatusToolStripButton.Name = "FillByLedLedgerNameLedBranchLedStatusToolStripButton"
        Me.FillByLedLedgerNameLedBranchLedStatusToolStripButton.Size = New System.Drawing.Size(233, 22)
        Me.FillByLedLedgerNameLedBranchLedStatusToolStripButton.Text = "FillByLedLedgerNameLedBranchLedStatus"
        '
        'TransactionSingleTBLTableAdapter
        '
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Me.LedgerMainTBLTableAdapter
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
        Me.TableAdapterManager.ReportTittleTableAdapter = Me.ReportTittleTableAdapter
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
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Me.TransactionSingleTBLTableAdapter
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        '
        'LedgerMainTBLTableAdapter
        '
        Me.LedgerMainTBLTableAdapter.ClearBeforeFill = True
        '
        'ReportTittleTableAdapter
        '
        Me.ReportTittleTableAdapter.ClearBeforeFill = True
        '
        'FillByLedLedgerNameLedBranchToolStrip
        '
        Me.FillByLedLedgerNameLedBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel1, Me.LedLedgerNameToolStripTextBox1, Me.LedBranchToolStripLabel1, Me.LedBranchToolStripTextBox1, Me.FillByLedLedgerNameLedBranchToolStripButton})
        Me.FillByLedLedgerNameLedBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerNameLedBranchToolStrip.Name = "FillByLedLedgerNameLedBranchToolStrip"
        Me.FillByLedLedgerNameLedBranchToolStrip.Size = New System.Drawing.Size(1309, 25)
        Me.FillByLedLedgerNameLedBranchToolStrip.TabIndex = 358
        Me.FillByLedLedgerNameLedBranchToolStrip.Text = "FillByLedLedgerNameLedBranchToolStrip"
        Me.FillByLedLedgerNameLedBranchToolStrip.Visible = False
        '
        'LedLedgerNameToolStripLabel1
        '
        Me.LedLedgerNameToolStripLabel1.Name = "LedLedgerNameToolStripLabel1"
        Me.LedLedgerNameToolStripLabel1.Size = New System.Drawing.Size(97, 22)
        Me.LedLedgerNameToolStripLabel1.Text = "LedLedgerName:"
        '
        'LedLedgerNameToolStripTextBox1
        '
        Me.LedLedgerNameToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedLedgerNameToolStripTextBox1.Name = "LedLedgerNameToolStripTextBox1"
        Me.LedLedgerNameToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedBranchToolStripLabel1
        '
        Me.LedBranchToolStripLabel1.Name = "LedBranchToolStripLabel1"
        Me.LedBranchToolStripLabel1.Size = New System.Drawing.Size(66, 22)
        Me.LedBranchToolStripLabel1.Text = "LedBranch:"
        '
        'LedBranchToolStripTextBox1
        '
        Me.LedBranchToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedBranchToolStripTextBox1.Name = "LedBranchToolStripTextBox1"
        Me.LedBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedLedgerNameLedBranchToolStripButton
        '
        Me.FillByLedLedgerNameLedBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerNameLedBranchToolStripButton.Name = "FillByLedLedgerNameLedBranchToolStripButton"
        Me.FillByLedLedgerNameLedBranchToolStripButton.Size = New System.Drawing.Size(182, 22)
        Me.FillByLedLedgerNameLedBranchToolStripButton.Text = "FillByLedLedgerNameLedBranch"
        '
        'FillByLedLedgerNameLedStatusToolStrip
        '
        Me.FillByLedLedgerNameLedStatusToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel2, Me.LedLedgerNameToolStripTextBox2, Me.LedStatusToolStripLabel1, Me.LedStatusToolStripTextBox1, Me.FillByLedLedgerNameLedStatusToolStripButton})
        Me.FillByLedLedgerNameLedStatusToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerNameLedStatusToolStrip.Name = "FillByLedLedgerNameLedStatusToolStrip"
        Me.FillByLedLedgerNameLedStatusToolStrip.Size = New System.Drawing.Size(1309, 25)
        Me.FillByLedLedgerNameLedStatusToolStrip.TabIndex = 359
        Me.FillByLedLedgerNameLedStatusToolStrip.Text = "FillByLedLedgerNameLedStatusToolStrip"
        Me.FillByLedLedgerNameLedStatusToolStrip.Visible = False
        '
        'LedLedgerNameToolStripLabel2
        '
        Me.LedLedgerNameToolStripLabel2.Name = "LedLedgerNameToolStripLabel2"
        Me.LedLedgerNameToolStripLabel2.Size = New System.Drawing.Size(97, 22)
        Me.LedLedgerNameToolStripLabel2.Text = "LedLedgerName:"
        '
        'LedLedgerNameToolStripTextBox2
        '
        Me.LedLedgerNameToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedLedgerNameToolStripTextBox2.Name = "LedLedgerNameToolStripTextBox2"
        Me.LedLedgerNameToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'LedStatusToolStripLabel1
        '
        Me.LedStatusToolStripLabel1.Name = "LedStatusToolStripLabel1"
        Me.LedStatusToolStripLabel1.Size = New System.Drawing.Size(61, 22)
        Me.LedStatusToolStripLabel1.Text = "LedStatus:"
        '
        'LedStatusToolStripTextBox1
        '
        Me.LedStatusToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedStatusToolStripTextBox1.Name = "LedStatusToolStripTextBox1"
        Me.LedStatusToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedLedgerNameLedStatusToolStripButton
        '
        Me.FillByLedLedgerNameLedStatusToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerNameLedStatusToolStripButton.Name = "FillByLedLedgerNameLedStatusToolStripButton"
        Me.FillByLedLedgerNameLedStatusToolStripButton.Size = New System.Drawing.Size(177, 22)
        Me.FillByLedLedgerNameLedStatusToolStripButton.Text = "FillByLedLedgerNameLedStatus"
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
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Non Settled Vouchers", "Settled Vouchers", "All Vouchers"})
        Me.ComboBox1.Location = New System.Drawing.Point(11, 93)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(244, 28)
        Me.ComboBox1.TabIndex = 581
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel14, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel165, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(273, 726)
        Me.TableLayoutPanel1.TabIndex = 447
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel4.Controls.Add(Me.MoveLbl)
        Me.Panel4.Controls.Add(Me.Button7)
        Me.Panel4.Controls.Add(Me.ComboBox1)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.StartDate)
        Me.Panel4.Controls.Add(Me.EndDate)
        Me.Panel4.Controls.Add(Me.AllCheck)
        Me.Panel4.Controls.Add(Me.Button6)
        Me.Panel4.Controls.Add(Me.Button11)
        Me.Panel4.Controls.Add(Me.BranchCombo)
        Me.Panel4.Controls.Add(Me.CheckBox1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 220)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(267, 284)
        Me.Panel4.TabIndex = 390
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.BVSettleDataGridView)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(3, 510)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(267, 213)
        Me.Panel14.TabIndex = 567
        '
        'BVSettleDataGridView
        '
        Me.BVSettleDataGridView.AllowUserToAddRows = False
        Me.BVSettleDataGridView.AllowUserToDeleteRows = False
        Me.BVSettleDataGridView.AutoGenerateColumns = False
        Me.BVSettleDataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveBorder
        Me.BVSettleDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BVSettleDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.BVSettleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BVSettleDataGridView.ColumnHeadersVisible = False
        Me.BVSettleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn169, Me.DataGridViewTextBoxColumn170, Me.DataGridViewTextBoxColumn171, Me.DataGridViewTextBoxColumn172, Me.DataGridViewTextBoxColumn173, Me.DataGridViewTextBoxColumn174, Me.DataGridViewTextBoxColumn175})
        Me.BVSettleDataGridView.DataSource = Me.BVSettleBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ActiveBorder
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ActiveBorder
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BVSettleDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.BVSettleDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BVSettleDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.BVSettleDataGridView.Name = "BVSettleDataGridView"
        Me.BVSettleDataGridView.ReadOnly = True
        Me.BVSettleDataGridView.RowHeadersVisible = False
        Me.BVSettleDataGridView.RowTemplate.Height = 26
        Me.BVSettleDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BVSettleDataGridView.Size = New System.Drawing.Size(267, 213)
        Me.BVSettleDataGridView.TabIndex = 549
        Me.BVSettleDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn169
        '
        Me.DataGridViewTextBoxColumn169.DataPropertyName = "BWID"
        Me.DataGridViewTextBoxColumn169.HeaderText = "BWID"
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        Me.DataGridViewTextBoxColumn169.ReadOnly = True
        Me.DataGridViewTextBoxColumn169.Visible = False
        '
        'DataGridViewTextBoxColumn170
        '
        Me.DataGridViewTextBoxColumn170.DataPropertyName = "MasterVoucher"
        Me.DataGridViewTextBoxColumn170.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        Me.DataGridViewTextBoxColumn170.ReadOnly = True
        Me.DataGridViewTextBoxColumn170.Width = 80
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "MasterVCNo"
        Me.DataGridViewTextBoxColumn171.HeaderText = "VC No"
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        Me.DataGridViewTextBoxColumn171.ReadOnly = True
        Me.DataGridViewTextBoxColumn171.Width = 80
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.DataPropertyName = "SettledVCType"
        Me.DataGridViewTextBoxColumn172.HeaderText = "Settled Vc"
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        Me.DataGridViewTextBoxColumn172.ReadOnly = True
        Me.DataGridViewTextBoxColumn172.Visible = False
        Me.DataGridViewTextBoxColumn172.Width = 80
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.DataPropertyName = "SettledVCNo"
        Me.DataGridViewTextBoxColumn173.HeaderText = "Settled VcNo"
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        Me.DataGridViewTextBoxColumn173.ReadOnly = True
        Me.DataGridViewTextBoxColumn173.Visible = False
        Me.DataGridViewTextBoxColumn173.Width = 80
        '
        'DataGridViewTextBoxColumn174
        '
        Me.DataGridViewTextBoxColumn174.DataPropertyName = "SettleAmount"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N3"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn174.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn174.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        Me.DataGridViewTextBoxColumn174.ReadOnly = True
        Me.DataGridViewTextBoxColumn174.Width = 80
        '
        'DataGridViewTextBoxColumn175
        '
        Me.DataGridViewTextBoxColumn175.DataPropertyName = "Branch"
        Me.DataGridViewTextBoxColumn175.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175"
        Me.DataGridViewTextBoxColumn175.ReadOnly = True
        Me.DataGridViewTextBoxColumn175.Visible = False
        Me.DataGridViewTextBoxColumn175.Width = 80
        '
        'BVSettleBindingSource
        '
        Me.BVSettleBindingSource.DataMember = "BVSettle"
        Me.BVSettleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.Panel11)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(273, 665)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1034, 61)
        Me.Panel1.TabIndex = 448
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label2)
        Me.Panel9.Controls.Add(Me.Label10)
        Me.Panel9.Controls.Add(Me.TotBillAmt)
        Me.Panel9.Controls.Add(Me.TotBalAmt)
        Me.Panel9.Controls.Add(Me.TotSettAmt)
        Me.Panel9.Controls.Add(Me.Label8)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel9.Location = New System.Drawing.Point(428, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(232, 61)
        Me.Panel9.TabIndex = 578
        Me.Panel9.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 15)
        Me.Label2.TabIndex = 560
        Me.Label2.Text = "Total Bill Amount "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(8, 36)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 15)
        Me.Label10.TabIndex = 564
        Me.Label10.Text = "Total Balance Amt"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotBillAmt
        '
        Me.TotBillAmt.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TotBillAmt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotBillAmt.ForeColor = System.Drawing.Color.Black
        Me.TotBillAmt.Location = New System.Drawing.Point(115, 4)
        Me.TotBillAmt.Name = "TotBillAmt"
        Me.TotBillAmt.Size = New System.Drawing.Size(107, 15)
        Me.TotBillAmt.TabIndex = 561
        Me.TotBillAmt.Text = "0"
        Me.TotBillAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotBalAmt
        '
        Me.TotBalAmt.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TotBalAmt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotBalAmt.ForeColor = System.Drawing.Color.Black
        Me.TotBalAmt.Location = New System.Drawing.Point(115, 36)
        Me.TotBalAmt.Name = "TotBalAmt"
        Me.TotBalAmt.Size = New System.Drawing.Size(107, 15)
        Me.TotBalAmt.TabIndex = 565
        Me.TotBalAmt.Text = "0"
        Me.TotBalAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotSettAmt
        '
        Me.TotSettAmt.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TotSettAmt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotSettAmt.ForeColor = System.Drawing.Color.Black
        Me.TotSettAmt.Location = New System.Drawing.Point(115, 20)
        Me.TotSettAmt.Name = "TotSettAmt"
        Me.TotSettAmt.Size = New System.Drawing.Size(107, 15)
        Me.TotSettAmt.TabIndex = 563
        Me.TotSettAmt.Text = "0"
        Me.TotSettAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(8, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 15)
        Me.Label8.TabIndex = 562
        Me.Label8.Text = "Total Settled Amt"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.pvtemplagridbtn)
        Me.Panel11.Controls.Add(Me.Button2)
        Me.Panel11.Controls.Add(Me.MoreTemplate)
        Me.Panel11.Controls.Add(Me.ComboBox2)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel11.Location = New System.Drawing.Point(660, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(374, 61)
        Me.Panel11.TabIndex = 579
        Me.Panel11.Visible = False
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
        Me.pvtemplagridbtn.Location = New System.Drawing.Point(293, 30)
        Me.pvtemplagridbtn.Name = "pvtemplagridbtn"
        Me.pvtemplagridbtn.Size = New System.Drawing.Size(69, 21)
        Me.pvtemplagridbtn.TabIndex = 576
        Me.pvtemplagridbtn.Text = "Preview"
        Me.pvtemplagridbtn.UseVisualStyleBackColor = False
        '
        'LedgerMainTBLDataGridView
        '
        Me.LedgerMainTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerMainTBLDataGridView.AllowUserToDeleteRows = False
        Me.LedgerMainTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerMainTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LedgerMainTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerMainTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168, Me.SettledVoucher, Me.SettledVoucherNo, Me.LedOverdueDays})
        Me.LedgerMainTBLDataGridView.DataSource = Me.LedgerMainTBLBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerMainTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.LedgerMainTBLDataGridView.Location = New System.Drawing.Point(92, 26)
        Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
        Me.LedgerMainTBLDataGridView.ReadOnly = True
        Me.LedgerMainTBLDataGridView.RowHeadersVisible = False
        Me.LedgerMainTBLDataGridView.RowTemplate.Height = 26
        Me.LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerMainTBLDataGridView.Size = New System.Drawing.Size(733, 53)
        Me.LedgerMainTBLDataGridView.TabIndex = 449
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "LedID"
        Me.DataGridViewTextBoxColumn142.HeaderText = "LedID"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.ReadOnly = True
        Me.DataGridViewTextBoxColumn142.Visible = False
        Me.DataGridViewTextBoxColumn142.Width = 5
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "LedVoucherName"
        Me.DataGridViewTextBoxColumn143.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.ReadOnly = True
        Me.DataGridViewTextBoxColumn143.Width = 80
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "LedVoucherType"
        Me.DataGridViewTextBoxColumn144.HeaderText = "LedVoucherType"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        Me.DataGridViewTextBoxColumn144.ReadOnly = True
        Me.DataGridViewTextBoxColumn144.Visible = False
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "LedBranch"
        Me.DataGridViewTextBoxColumn145.HeaderText = "LedBranch"
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        Me.DataGridViewTextBoxColumn145.ReadOnly = True
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn146.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        Me.DataGridViewTextBoxColumn146.ReadOnly = True
        Me.DataGridViewTextBoxColumn146.Width = 80
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "LedVoucherNumber"
        Me.DataGridViewTextBoxColumn147.HeaderText = "Vc No"
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        Me.DataGridViewTextBoxColumn147.ReadOnly = True
        Me.DataGridViewTextBoxColumn147.Width = 60
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "LedLedgerName"
        Me.DataGridViewTextBoxColumn148.HeaderText = "LedLedgerName"
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        Me.DataGridViewTextBoxColumn148.ReadOnly = True
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "LedDr"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N3"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn149.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn149.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        Me.DataGridViewTextBoxColumn149.ReadOnly = True
        Me.DataGridViewTextBoxColumn149.Width = 70
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "LedCr"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle5.Format = "N3"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn150.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn150.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        Me.DataGridViewTextBoxColumn150.ReadOnly = True
        Me.DataGridViewTextBoxColumn150.Width = 70
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.DataPropertyName = "LedBalance"
        Me.DataGridViewTextBoxColumn151.HeaderText = "LedBalance"
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        Me.DataGridViewTextBoxColumn151.ReadOnly = True
        Me.DataGridViewTextBoxColumn151.Visible = False
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "LedNarration"
        Me.DataGridViewTextBoxColumn152.HeaderText = "LedNarration"
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        Me.DataGridViewTextBoxColumn152.ReadOnly = True
        Me.DataGridViewTextBoxColumn152.Visible = False
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "LedInwords"
        Me.DataGridViewTextBoxColumn153.HeaderText = "LedInwords"
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        Me.DataGridViewTextBoxColumn153.ReadOnly = True
        Me.DataGridViewTextBoxColumn153.Visible = False
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "LedGroup"
        Me.DataGridViewTextBoxColumn154.HeaderText = "LedGroup"
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        Me.DataGridViewTextBoxColumn154.ReadOnly = True
        Me.DataGridViewTextBoxColumn154.Visible = False
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "LedUnder"
        Me.DataGridViewTextBoxColumn155.HeaderText = "LedUnder"
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        Me.DataGridViewTextBoxColumn155.ReadOnly = True
        Me.DataGridViewTextBoxColumn155.Visible = False
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "LedSettledAmt"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N3"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn156.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn156.HeaderText = "Settled Amt"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        Me.DataGridViewTextBoxColumn156.ReadOnly = True
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "LedBalanceAmt"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N3"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn157.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn157.HeaderText = "Balance Amt"
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        Me.DataGridViewTextBoxColumn157.ReadOnly = True
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "LedStatus"
        Me.DataGridViewTextBoxColumn158.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        Me.DataGridViewTextBoxColumn158.ReadOnly = True
        Me.DataGridViewTextBoxColumn158.Width = 80
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "LedUser"
        Me.DataGridViewTextBoxColumn159.HeaderText = "LedUser"
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        Me.DataGridViewTextBoxColumn159.ReadOnly = True
        Me.DataGridViewTextBoxColumn159.Visible = False
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "LedBank"
        Me.DataGridViewTextBoxColumn160.HeaderText = "LedBank"
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        Me.DataGridViewTextBoxColumn160.ReadOnly = True
        Me.DataGridViewTextBoxColumn160.Visible = False
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "LedChqNo"
        Me.DataGridViewTextBoxColumn161.HeaderText = "Referance"
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        Me.DataGridViewTextBoxColumn161.ReadOnly = True
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "LedChqDate"
        Me.DataGridViewTextBoxColumn162.HeaderText = "LedChqDate"
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        Me.DataGridViewTextBoxColumn162.ReadOnly = True
        Me.DataGridViewTextBoxColumn162.Visible = False
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "LedReconDate"
        Me.DataGridViewTextBoxColumn163.HeaderText = "LedReconDate"
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        Me.DataGridViewTextBoxColumn163.ReadOnly = True
        Me.DataGridViewTextBoxColumn163.Visible = False
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "LedReconStatus"
        Me.DataGridViewTextBoxColumn164.HeaderText = "LedReconStatus"
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        Me.DataGridViewTextBoxColumn164.ReadOnly = True
        Me.DataGridViewTextBoxColumn164.Visible = False
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "LedReconDescription"
        Me.DataGridViewTextBoxColumn165.HeaderText = "LedReconDescription"
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        Me.DataGridViewTextBoxColumn165.ReadOnly = True
        Me.DataGridViewTextBoxColumn165.Visible = False
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "LedSNo"
        Me.DataGridViewTextBoxColumn166.HeaderText = "LedSNo"
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        Me.DataGridViewTextBoxColumn166.ReadOnly = True
        Me.DataGridViewTextBoxColumn166.Visible = False
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "LedIdendify"
        Me.DataGridViewTextBoxColumn167.HeaderText = "LedIdendify"
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        Me.DataGridViewTextBoxColumn167.ReadOnly = True
        Me.DataGridViewTextBoxColumn167.Visible = False
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "Ledger2"
        Me.DataGridViewTextBoxColumn168.HeaderText = "Ledger2"
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        Me.DataGridViewTextBoxColumn168.ReadOnly = True
        Me.DataGridViewTextBoxColumn168.Visible = False
        '
        'SettledVoucher
        '
        Me.SettledVoucher.DataPropertyName = "SettledVoucher"
        Me.SettledVoucher.HeaderText = "SettledVoucher"
        Me.SettledVoucher.Name = "SettledVoucher"
        Me.SettledVoucher.ReadOnly = True
        Me.SettledVoucher.Visible = False
        '
        'SettledVoucherNo
        '
        Me.SettledVoucherNo.DataPropertyName = "SettledVoucherNo"
        Me.SettledVoucherNo.HeaderText = "SettledVoucherNo"
        Me.SettledVoucherNo.Name = "SettledVoucherNo"
        Me.SettledVoucherNo.ReadOnly = True
        Me.SettledVoucherNo.Visible = False
        '
        'LedOverdueDays
        '
        Me.LedOverdueDays.DataPropertyName = "LedOverdueDays"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.LedOverdueDays.DefaultCellStyle = DataGridViewCellStyle8
        Me.LedOverdueDays.HeaderText = "Days"
        Me.LedOverdueDays.Name = "LedOverdueDays"
        Me.LedOverdueDays.ReadOnly = True
        '
        'BVSettleTableAdapter
        '
        Me.BVSettleTableAdapter.ClearBeforeFill = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.PartyTXT)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(273, 55)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1034, 21)
        Me.Panel7.TabIndex = 567
        '
        'PartyTXT
        '
        Me.PartyTXT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartyTXT.Location = New System.Drawing.Point(11, 0)
        Me.PartyTXT.Name = "PartyTXT"
        Me.PartyTXT.Size = New System.Drawing.Size(740, 21)
        Me.PartyTXT.TabIndex = 446
        Me.PartyTXT.Text = "Ledger"
        Me.PartyTXT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'logopnl
        '
        Me.logopnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.logopnl.Image = CType(resources.GetObject("logopnl.Image"), System.Drawing.Image)
        Me.logopnl.Location = New System.Drawing.Point(0, 0)
        Me.logopnl.Name = "logopnl"
        Me.logopnl.Size = New System.Drawing.Size(1034, 589)
        Me.logopnl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.logopnl.TabIndex = 569
        Me.logopnl.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.logopnl)
        Me.Panel6.Controls.Add(Me.LedgerMainTBLDataGridView)
        Me.Panel6.Controls.Add(Me.ReportViewer1)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(273, 76)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1034, 589)
        Me.Panel6.TabIndex = 570
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'showtimer
        '
        Me.showtimer.Interval = 2000
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'FillByEqlLedNameToolStrip
        '
        Me.FillByEqlLedNameToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedNameToolStripLabel, Me.LedNameToolStripTextBox, Me.FillByEqlLedNameToolStripButton})
        Me.FillByEqlLedNameToolStrip.Location = New System.Drawing.Point(273, 78)
        Me.FillByEqlLedNameToolStrip.Name = "FillByEqlLedNameToolStrip"
        Me.FillByEqlLedNameToolStrip.Size = New System.Drawing.Size(1034, 25)
        Me.FillByEqlLedNameToolStrip.TabIndex = 571
        Me.FillByEqlLedNameToolStrip.Text = "FillByEqlLedNameToolStrip"
        Me.FillByEqlLedNameToolStrip.Visible = False
        '
        'LedNameToolStripLabel
        '
        Me.LedNameToolStripLabel.Name = "LedNameToolStripLabel"
        Me.LedNameToolStripLabel.Size = New System.Drawing.Size(61, 22)
        Me.LedNameToolStripLabel.Text = "LedName:"
        '
        'LedNameToolStripTextBox
        '
        Me.LedNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedNameToolStripTextBox.Name = "LedNameToolStripTextBox"
        Me.LedNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByEqlLedNameToolStripButton
        '
        Me.FillByEqlLedNameToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByEqlLedNameToolStripButton.Name = "FillByEqlLedNameToolStripButton"
        Me.FillByEqlLedNameToolStripButton.Size = New System.Drawing.Size(106, 22)
        Me.FillByEqlLedNameToolStripButton.Text = "FillByEqlLedName"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'BlinkTimer
        '
        Me.BlinkTimer.Interval = 500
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
        Me.ToExcel.Location = New System.Drawing.Point(58, 6)
        Me.ToExcel.Name = "ToExcel"
        Me.ToExcel.Size = New System.Drawing.Size(45, 45)
        Me.ToExcel.TabIndex = 22262
        Me.ToExcel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToExcel.UseVisualStyleBackColor = False
        '
        'BillWisePrintForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1307, 726)
        Me.Controls.Add(Me.FillByEqlLedNameToolStrip)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.FillByLedLedgerNameLedStatusToolStrip)
        Me.Controls.Add(Me.FillByLedLedgerNameLedBranchToolStrip)
        Me.Controls.Add(Me.FillByLedLedgerNameLedBranchLedStatusToolStrip)
        Me.Controls.Add(Me.TransactionSingleTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BillWisePrintForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BillWisePrintForm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransactionSingleTBLBindingNavigator.ResumeLayout(False)
        Me.TransactionSingleTBLBindingNavigator.PerformLayout()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel165.ResumeLayout(False)
        Me.Panel165.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.NinetyOneAbowGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SixtyoneToNinentyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThirtyOneToSixtyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.zeroToThirtyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.PerformLayout()
        Me.FillByLedLedgerNameLedBranchToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerNameLedBranchToolStrip.PerformLayout()
        Me.FillByLedLedgerNameLedStatusToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerNameLedStatusToolStrip.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        CType(Me.BVSettleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BVSettleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.logopnl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.FillByEqlLedNameToolStrip.ResumeLayout(False)
        Me.FillByEqlLedNameToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
