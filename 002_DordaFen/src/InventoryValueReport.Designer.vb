Namespace Global.DordaFen
Partial Class InventoryValueReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InventoryValueReport))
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
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ItemHeadTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ItemHeadTblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ItemHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpeningPendingInQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpeningPendingOutQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpeningPendingQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpeningPendingInValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpeningPendingOutValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpeningPendingValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentPeriodInQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentPeriodOutQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentPeriodQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentPeriodInValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentPeriodOutValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentPeriodValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentPeriodPendingInQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentPeriodPendingOutQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentPeriodPendingQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentPeriodPendingInValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentPeriodPendingOutValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentPeriodPendingValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalInQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalOutQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalInValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalOutValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalPendingInQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalPendingOutQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalPendingQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalPendingInValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalPendingOutValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalPendingValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.allbranchcheck = New System.Windows.Forms.CheckBox()
        Me.LoadReportBtn = New System.Windows.Forms.Button()
        Me.RecalculateAllFocCostBtn = New System.Windows.Forms.Button()
        Me.FocAllStatusLabel = New System.Windows.Forms.Label()
        Me.ShowRecalculationCheckBox = New System.Windows.Forms.CheckBox()
        Me.StockClassCmb = New System.Windows.Forms.ComboBox()
        Me.BranchCmb = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.VeryOldDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.OpeningDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.CurrentPeriodToPic = New System.Windows.Forms.DateTimePicker()
        Me.CurrentPeriodFromPic = New System.Windows.Forms.DateTimePicker()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ComLogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComAddressTextBox = New System.Windows.Forms.TextBox()
        Me.ComNameTextBox = New System.Windows.Forms.TextBox()
        Me.ComTaxNoTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Manufacturer = New System.Windows.Forms.ComboBox()
        Me.ManufacturerTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CatergoryNm = New System.Windows.Forms.ComboBox()
        Me.CategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShowCategoryColumns = New System.Windows.Forms.CheckBox()
        Me.ShowAll = New System.Windows.Forms.RadioButton()
        Me.ShowTotalOnlyRadio = New System.Windows.Forms.RadioButton()
        Me.PendingCheckBox = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.HomeBtn = New System.Windows.Forms.Button()
        Me.TrackBtn = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.PreviewExportBottomPanel = New System.Windows.Forms.Panel()
        Me.PreviewExportStatus = New System.Windows.Forms.Label()
        Me.PreviewExportBottomBtn = New System.Windows.Forms.Button()
        Me.PreviewExportTopPanel = New System.Windows.Forms.Panel()
        Me.PreviewExportTitle = New System.Windows.Forms.Label()
        Me.PreviewExportTopBtn = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TrackingLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.TrackingScopeLabel = New System.Windows.Forms.Label()
        Me.TrackingLegendPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.TrackingOpeningLegend = New System.Windows.Forms.Label()
        Me.TrackingCurrentLegend = New System.Windows.Forms.Label()
        Me.RecalculateFocCostBtn = New System.Windows.Forms.Button()
        Me.TrackingSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.TransactionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FocInQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FocOutQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTotalCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OutValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrackingClearedTotals = New System.Windows.Forms.Label()
        Me.TrackingClearedTitle = New System.Windows.Forms.Label()
        Me.UnclearedTransactionsDataGridView = New System.Windows.Forms.DataGridView()
        Me.UnclearedDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedVoucher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedInvoice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedSerial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedInQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedOutQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedFocInQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedFocOutQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedInValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedOutValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnclearedTrackingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrackingUnclearedTotals = New System.Windows.Forms.Label()
        Me.TrackingUnclearedTitle = New System.Windows.Forms.Label()
        Me.PreviewExportMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PreviewExportPdf = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviewExportExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviewExportWord = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviewMenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.PreviewMenuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviewMenuPageSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.CategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter()
        Me.ManufacturerTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ManufacturerTblTableAdapter()
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.FillByMItemCodeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MItemCodeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MItemCodeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMItemCodeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemHeadTblBindingNavigator.SuspendLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.ComLogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ManufacturerTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.PreviewExportBottomPanel.SuspendLayout()
        Me.PreviewExportTopPanel.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TrackingLayout.SuspendLayout()
        Me.TrackingLegendPanel.SuspendLayout()
        CType(Me.TrackingSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrackingSplitContainer.Panel1.SuspendLayout()
        Me.TrackingSplitContainer.Panel2.SuspendLayout()
        Me.TrackingSplitContainer.SuspendLayout()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnclearedTransactionsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnclearedTrackingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PreviewExportMenu.SuspendLayout()
        Me.FillByMItemCodeToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(326, 141)
        Label1.Name = "ComNameLabel"
        Label1.Size = New System.Drawing.Size(62, 13)
        Label1.TabIndex = 453
        Label1.Text = "Com Name:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(319, 167)
        Label2.Name = "ComTaxNoLabel"
        Label2.Size = New System.Drawing.Size(69, 13)
        Label2.TabIndex = 454
        Label2.Text = "Com Tax No:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(316, 193)
        Label3.Name = "ComAddressLabel"
        Label3.Size = New System.Drawing.Size(72, 13)
        Label3.TabIndex = 455
        Label3.Text = "Com Address:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(273, 157)
        Label6.Name = "ComLogoLabel"
        Label6.Size = New System.Drawing.Size(58, 13)
        Label6.TabIndex = 456
        Label6.Text = "Com Logo:"
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ItemHeadTblTableAdapter
        '
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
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
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Me.ItemHeadTblTableAdapter
        Me.TableAdapterManager.ItemMasterEnableTableAdapter = Nothing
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
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        Me.TableAdapterManager.WIPCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.WIPNotesTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'ItemHeadTblBindingNavigator
        '
        Me.ItemHeadTblBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ItemHeadTblBindingNavigator.BindingSource = Me.ItemHeadTblBindingSource
        Me.ItemHeadTblBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ItemHeadTblBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ItemHeadTblBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ItemHeadTblBindingNavigatorSaveItem})
        Me.ItemHeadTblBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ItemHeadTblBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ItemHeadTblBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ItemHeadTblBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ItemHeadTblBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ItemHeadTblBindingNavigator.Name = "ItemHeadTblBindingNavigator"
        Me.ItemHeadTblBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ItemHeadTblBindingNavigator.Size = New System.Drawing.Size(1204, 25)
        Me.ItemHeadTblBindingNavigator.TabIndex = 0
        Me.ItemHeadTblBindingNavigator.Text = "BindingNavigator1"
        Me.ItemHeadTblBindingNavigator.Visible = False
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
        'ItemHeadTblBindingNavigatorSaveItem
        '
        Me.ItemHeadTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ItemHeadTblBindingNavigatorSaveItem.Image = CType(resources.GetObject("ItemHeadTblBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ItemHeadTblBindingNavigatorSaveItem.Name = "ItemHeadTblBindingNavigatorSaveItem"
        Me.ItemHeadTblBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ItemHeadTblBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ItemHeadTblDataGridView
        '
        Me.ItemHeadTblDataGridView.AllowUserToAddRows = False
        Me.ItemHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.ItemHeadTblDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.ItemHeadTblDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ItemHeadTblDataGridView.AutoGenerateColumns = False
        Me.ItemHeadTblDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ItemHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ItemHeadTblDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.ItemHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(6, 5, 6, 5)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ItemHeadTblDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ItemHeadTblDataGridView.ColumnHeadersHeight = 50
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.OpeningPendingInQty, Me.OpeningPendingOutQty, Me.OpeningPendingQty, Me.OpeningPendingInValue, Me.OpeningPendingOutValue, Me.OpeningPendingValue, Me.CurrentPeriodInQty, Me.CurrentPeriodOutQty, Me.CurrentPeriodQty, Me.CurrentPeriodInValue, Me.CurrentPeriodOutValue, Me.CurrentPeriodValue, Me.CurrentPeriodPendingInQty, Me.CurrentPeriodPendingOutQty, Me.CurrentPeriodPendingQty, Me.CurrentPeriodPendingInValue, Me.CurrentPeriodPendingOutValue, Me.CurrentPeriodPendingValue, Me.TotalInQty, Me.TotalOutQty, Me.TotalQty, Me.TotalInValue, Me.TotalOutValue, Me.TotalValue, Me.TotalPendingInQty, Me.TotalPendingOutQty, Me.TotalPendingQty, Me.TotalPendingInValue, Me.TotalPendingOutValue, Me.TotalPendingValue})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(49, Byte), Integer))
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.ItemHeadTblDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemHeadTblDataGridView.EnableHeadersVisualStyles = False
        Me.ItemHeadTblDataGridView.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ItemHeadTblDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        Me.ItemHeadTblDataGridView.ReadOnly = True
        Me.ItemHeadTblDataGridView.RowHeadersVisible = False
        Me.ItemHeadTblDataGridView.RowTemplate.Height = 30
        Me.ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(927, 494)
        Me.ItemHeadTblDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 130
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.ToolTipText = "Item Name"
        Me.DataGridViewTextBoxColumn2.Width = 220
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn4.Frozen = True
        Me.DataGridViewTextBoxColumn4.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 85
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.ToolTipText = "Item Code"
        Me.DataGridViewTextBoxColumn4.Width = 110
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ItemBarcode"
        Me.DataGridViewTextBoxColumn5.DividerWidth = 2
        Me.DataGridViewTextBoxColumn5.Frozen = True
        Me.DataGridViewTextBoxColumn5.HeaderText = "Barcode"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 90
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.ToolTipText = "Barcode"
        Me.DataGridViewTextBoxColumn5.Width = 140
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ItemMode"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Item Mode"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.ToolTipText = "Item Mode"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ItemUnit"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 65
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.ToolTipText = "Unit"
        Me.DataGridViewTextBoxColumn7.Width = 75
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ItemCategory"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 90
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.ToolTipText = "Category"
        Me.DataGridViewTextBoxColumn9.Width = 130
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ItemManufacturer"
        Me.DataGridViewTextBoxColumn10.DividerWidth = 2
        Me.DataGridViewTextBoxColumn10.HeaderText = "Manufacturer"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.ToolTipText = "Manufacturer"
        Me.DataGridViewTextBoxColumn10.Width = 145
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "OpeningInQty"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "N3"
        Me.DataGridViewTextBoxColumn62.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn62.HeaderText = "OP In Qty"
        Me.DataGridViewTextBoxColumn62.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        Me.DataGridViewTextBoxColumn62.ToolTipText = "Opening In Qty"
        Me.DataGridViewTextBoxColumn62.Width = 80
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "OpeningOutQty"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N3"
        Me.DataGridViewTextBoxColumn63.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn63.HeaderText = "OP Out Qty"
        Me.DataGridViewTextBoxColumn63.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        Me.DataGridViewTextBoxColumn63.ToolTipText = "Opening Out Qty"
        Me.DataGridViewTextBoxColumn63.Width = 80
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "OpeningQty"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle6.Format = "N3"
        Me.DataGridViewTextBoxColumn64.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn64.HeaderText = "OP Qty"
        Me.DataGridViewTextBoxColumn64.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.ToolTipText = "Opening Qty"
        Me.DataGridViewTextBoxColumn64.Width = 80
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "OpeningInValue"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N3"
        Me.DataGridViewTextBoxColumn65.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn65.HeaderText = "OP In Value"
        Me.DataGridViewTextBoxColumn65.MinimumWidth = 90
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        Me.DataGridViewTextBoxColumn65.ToolTipText = "Opening In Value"
        Me.DataGridViewTextBoxColumn65.Width = 90
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "OpeningOutValue"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N3"
        Me.DataGridViewTextBoxColumn66.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn66.HeaderText = "OP Out Value"
        Me.DataGridViewTextBoxColumn66.MinimumWidth = 90
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        Me.DataGridViewTextBoxColumn66.ToolTipText = "Opening Out Value"
        Me.DataGridViewTextBoxColumn66.Width = 90
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "OpeningValue"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle9.Format = "N3"
        Me.DataGridViewTextBoxColumn67.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn67.DividerWidth = 2
        Me.DataGridViewTextBoxColumn67.HeaderText = "OP Value"
        Me.DataGridViewTextBoxColumn67.MinimumWidth = 90
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        Me.DataGridViewTextBoxColumn67.ToolTipText = "Opening Value"
        Me.DataGridViewTextBoxColumn67.Width = 90
        '
        'OpeningPendingInQty
        '
        Me.OpeningPendingInQty.DataPropertyName = "OpeningPendingInQty"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "N3"
        Me.OpeningPendingInQty.DefaultCellStyle = DataGridViewCellStyle10
        Me.OpeningPendingInQty.HeaderText = "OP DN/RN In Qty"
        Me.OpeningPendingInQty.MinimumWidth = 80
        Me.OpeningPendingInQty.Name = "OpeningPendingInQty"
        Me.OpeningPendingInQty.ReadOnly = True
        Me.OpeningPendingInQty.ToolTipText = "Opening Pending In Qty"
        Me.OpeningPendingInQty.Width = 80
        '
        'OpeningPendingOutQty
        '
        Me.OpeningPendingOutQty.DataPropertyName = "OpeningPendingOutQty"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "N3"
        Me.OpeningPendingOutQty.DefaultCellStyle = DataGridViewCellStyle11
        Me.OpeningPendingOutQty.HeaderText = "OP DN/RN Out Qty"
        Me.OpeningPendingOutQty.MinimumWidth = 80
        Me.OpeningPendingOutQty.Name = "OpeningPendingOutQty"
        Me.OpeningPendingOutQty.ReadOnly = True
        Me.OpeningPendingOutQty.ToolTipText = "Opening Pending Out Qty"
        Me.OpeningPendingOutQty.Width = 80
        '
        'OpeningPendingQty
        '
        Me.OpeningPendingQty.DataPropertyName = "OpeningPendingQty"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle12.Format = "N3"
        Me.OpeningPendingQty.DefaultCellStyle = DataGridViewCellStyle12
        Me.OpeningPendingQty.HeaderText = "OP DN/RN Qty"
        Me.OpeningPendingQty.MinimumWidth = 80
        Me.OpeningPendingQty.Name = "OpeningPendingQty"
        Me.OpeningPendingQty.ReadOnly = True
        Me.OpeningPendingQty.ToolTipText = "Opening Pending Qty"
        Me.OpeningPendingQty.Width = 80
        '
        'OpeningPendingInValue
        '
        Me.OpeningPendingInValue.DataPropertyName = "OpeningPendingInValue"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N3"
        Me.OpeningPendingInValue.DefaultCellStyle = DataGridViewCellStyle13
        Me.OpeningPendingInValue.HeaderText = "OP DN/RN In Value"
        Me.OpeningPendingInValue.MinimumWidth = 90
        Me.OpeningPendingInValue.Name = "OpeningPendingInValue"
        Me.OpeningPendingInValue.ReadOnly = True
        Me.OpeningPendingInValue.ToolTipText = "Opening Pending In Value"
        Me.OpeningPendingInValue.Width = 90
        '
        'OpeningPendingOutValue
        '
        Me.OpeningPendingOutValue.DataPropertyName = "OpeningPendingOutValue"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N3"
        Me.OpeningPendingOutValue.DefaultCellStyle = DataGridViewCellStyle14
        Me.OpeningPendingOutValue.HeaderText = "OP DN/RN Out Value"
        Me.OpeningPendingOutValue.MinimumWidth = 90
        Me.OpeningPendingOutValue.Name = "OpeningPendingOutValue"
        Me.OpeningPendingOutValue.ReadOnly = True
        Me.OpeningPendingOutValue.ToolTipText = "Opening Pending Out Value"
        Me.OpeningPendingOutValue.Width = 90
        '
        'OpeningPendingValue
        '
        Me.OpeningPendingValue.DataPropertyName = "OpeningPendingValue"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle15.Format = "N3"
        Me.OpeningPendingValue.DefaultCellStyle = DataGridViewCellStyle15
        Me.OpeningPendingValue.DividerWidth = 2
        Me.OpeningPendingValue.HeaderText = "OP DN/RN Pending Value"
        Me.OpeningPendingValue.MinimumWidth = 90
        Me.OpeningPendingValue.Name = "OpeningPendingValue"
        Me.OpeningPendingValue.ReadOnly = True
        Me.OpeningPendingValue.ToolTipText = "Opening Pending Value"
        Me.OpeningPendingValue.Width = 90
        '
        'CurrentPeriodInQty
        '
        Me.CurrentPeriodInQty.DataPropertyName = "CurrentPeriodInQty"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Format = "N3"
        Me.CurrentPeriodInQty.DefaultCellStyle = DataGridViewCellStyle16
        Me.CurrentPeriodInQty.HeaderText = "CP In Qty"
        Me.CurrentPeriodInQty.MinimumWidth = 80
        Me.CurrentPeriodInQty.Name = "CurrentPeriodInQty"
        Me.CurrentPeriodInQty.ReadOnly = True
        Me.CurrentPeriodInQty.ToolTipText = "Current Period In Qty"
        Me.CurrentPeriodInQty.Width = 80
        '
        'CurrentPeriodOutQty
        '
        Me.CurrentPeriodOutQty.DataPropertyName = "CurrentPeriodOutQty"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Format = "N3"
        Me.CurrentPeriodOutQty.DefaultCellStyle = DataGridViewCellStyle17
        Me.CurrentPeriodOutQty.HeaderText = "CP Out Qty"
        Me.CurrentPeriodOutQty.MinimumWidth = 80
        Me.CurrentPeriodOutQty.Name = "CurrentPeriodOutQty"
        Me.CurrentPeriodOutQty.ReadOnly = True
        Me.CurrentPeriodOutQty.ToolTipText = "Current Period Out Qty"
        Me.CurrentPeriodOutQty.Width = 80
        '
        'CurrentPeriodQty
        '
        Me.CurrentPeriodQty.DataPropertyName = "CurrentPeriodQty"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle18.Format = "N3"
        Me.CurrentPeriodQty.DefaultCellStyle = DataGridViewCellStyle18
        Me.CurrentPeriodQty.HeaderText = "CP Qty"
        Me.CurrentPeriodQty.MinimumWidth = 80
        Me.CurrentPeriodQty.Name = "CurrentPeriodQty"
        Me.CurrentPeriodQty.ReadOnly = True
        Me.CurrentPeriodQty.ToolTipText = "Current Period Qty"
        Me.CurrentPeriodQty.Width = 80
        '
        'CurrentPeriodInValue
        '
        Me.CurrentPeriodInValue.DataPropertyName = "CurrentPeriodInValue"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N3"
        Me.CurrentPeriodInValue.DefaultCellStyle = DataGridViewCellStyle19
        Me.CurrentPeriodInValue.HeaderText = "CP In Value"
        Me.CurrentPeriodInValue.MinimumWidth = 90
        Me.CurrentPeriodInValue.Name = "CurrentPeriodInValue"
        Me.CurrentPeriodInValue.ReadOnly = True
        Me.CurrentPeriodInValue.ToolTipText = "Current Period In Value"
        Me.CurrentPeriodInValue.Width = 90
        '
        'CurrentPeriodOutValue
        '
        Me.CurrentPeriodOutValue.DataPropertyName = "CurrentPeriodOutValue"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N3"
        Me.CurrentPeriodOutValue.DefaultCellStyle = DataGridViewCellStyle20
        Me.CurrentPeriodOutValue.HeaderText = "CP Out Value"
        Me.CurrentPeriodOutValue.MinimumWidth = 90
        Me.CurrentPeriodOutValue.Name = "CurrentPeriodOutValue"
        Me.CurrentPeriodOutValue.ReadOnly = True
        Me.CurrentPeriodOutValue.ToolTipText = "Current Period Out Value"
        Me.CurrentPeriodOutValue.Width = 90
        '
        'CurrentPeriodValue
        '
        Me.CurrentPeriodValue.DataPropertyName = "CurrentPeriodValue"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle21.Format = "N3"
        Me.CurrentPeriodValue.DefaultCellStyle = DataGridViewCellStyle21
        Me.CurrentPeriodValue.DividerWidth = 2
        Me.CurrentPeriodValue.HeaderText = "CP Value"
        Me.CurrentPeriodValue.MinimumWidth = 90
        Me.CurrentPeriodValue.Name = "CurrentPeriodValue"
        Me.CurrentPeriodValue.ReadOnly = True
        Me.CurrentPeriodValue.ToolTipText = "Current Period Value"
        Me.CurrentPeriodValue.Width = 90
        '
        'CurrentPeriodPendingInQty
        '
        Me.CurrentPeriodPendingInQty.DataPropertyName = "CurrentPeriodPendingInQty"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Format = "N3"
        Me.CurrentPeriodPendingInQty.DefaultCellStyle = DataGridViewCellStyle22
        Me.CurrentPeriodPendingInQty.HeaderText = "CP DN/RN In Qty"
        Me.CurrentPeriodPendingInQty.MinimumWidth = 80
        Me.CurrentPeriodPendingInQty.Name = "CurrentPeriodPendingInQty"
        Me.CurrentPeriodPendingInQty.ReadOnly = True
        Me.CurrentPeriodPendingInQty.ToolTipText = "Current Period Pending In Qty"
        Me.CurrentPeriodPendingInQty.Width = 80
        '
        'CurrentPeriodPendingOutQty
        '
        Me.CurrentPeriodPendingOutQty.DataPropertyName = "CurrentPeriodPendingOutQty"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Format = "N3"
        Me.CurrentPeriodPendingOutQty.DefaultCellStyle = DataGridViewCellStyle23
        Me.CurrentPeriodPendingOutQty.HeaderText = "CP DN/RN Out Qty"
        Me.CurrentPeriodPendingOutQty.MinimumWidth = 80
        Me.CurrentPeriodPendingOutQty.Name = "CurrentPeriodPendingOutQty"
        Me.CurrentPeriodPendingOutQty.ReadOnly = True
        Me.CurrentPeriodPendingOutQty.ToolTipText = "Current Period Pending Out Qty"
        Me.CurrentPeriodPendingOutQty.Width = 80
        '
        'CurrentPeriodPendingQty
        '
        Me.CurrentPeriodPendingQty.DataPropertyName = "CurrentPeriodPendingQty"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle24.Format = "N3"
        Me.CurrentPeriodPendingQty.DefaultCellStyle = DataGridViewCellStyle24
        Me.CurrentPeriodPendingQty.HeaderText = "CP DN/RN Qty"
        Me.CurrentPeriodPendingQty.MinimumWidth = 80
        Me.CurrentPeriodPendingQty.Name = "CurrentPeriodPendingQty"
        Me.CurrentPeriodPendingQty.ReadOnly = True
        Me.CurrentPeriodPendingQty.ToolTipText = "Current Period Pending Qty"
        Me.CurrentPeriodPendingQty.Width = 80
        '
        'CurrentPeriodPendingInValue
        '
        Me.CurrentPeriodPendingInValue.DataPropertyName = "CurrentPeriodPendingInValue"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N3"
        Me.CurrentPeriodPendingInValue.DefaultCellStyle = DataGridViewCellStyle25
        Me.CurrentPeriodPendingInValue.HeaderText = "CP DN/RN In Value"
        Me.CurrentPeriodPendingInValue.MinimumWidth = 90
        Me.CurrentPeriodPendingInValue.Name = "CurrentPeriodPendingInValue"
        Me.CurrentPeriodPendingInValue.ReadOnly = True
        Me.CurrentPeriodPendingInValue.ToolTipText = "Current Period Pending In Value"
        Me.CurrentPeriodPendingInValue.Width = 90
        '
        'CurrentPeriodPendingOutValue
        '
        Me.CurrentPeriodPendingOutValue.DataPropertyName = "CurrentPeriodPendingOutValue"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N3"
        Me.CurrentPeriodPendingOutValue.DefaultCellStyle = DataGridViewCellStyle26
        Me.CurrentPeriodPendingOutValue.HeaderText = "CP DN/RN Out Value"
        Me.CurrentPeriodPendingOutValue.MinimumWidth = 90
        Me.CurrentPeriodPendingOutValue.Name = "CurrentPeriodPendingOutValue"
        Me.CurrentPeriodPendingOutValue.ReadOnly = True
        Me.CurrentPeriodPendingOutValue.ToolTipText = "Current Period Pending Out Value"
        Me.CurrentPeriodPendingOutValue.Width = 90
        '
        'CurrentPeriodPendingValue
        '
        Me.CurrentPeriodPendingValue.DataPropertyName = "CurrentPeriodPendingValue"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle27.Format = "N3"
        Me.CurrentPeriodPendingValue.DefaultCellStyle = DataGridViewCellStyle27
        Me.CurrentPeriodPendingValue.DividerWidth = 2
        Me.CurrentPeriodPendingValue.HeaderText = "CP DN/RN Pending Value"
        Me.CurrentPeriodPendingValue.MinimumWidth = 90
        Me.CurrentPeriodPendingValue.Name = "CurrentPeriodPendingValue"
        Me.CurrentPeriodPendingValue.ReadOnly = True
        Me.CurrentPeriodPendingValue.ToolTipText = "Current Period Pending Value"
        Me.CurrentPeriodPendingValue.Width = 90
        '
        'TotalInQty
        '
        Me.TotalInQty.DataPropertyName = "TotalInQty"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.Format = "N3"
        Me.TotalInQty.DefaultCellStyle = DataGridViewCellStyle28
        Me.TotalInQty.HeaderText = "Total In Qty"
        Me.TotalInQty.MinimumWidth = 80
        Me.TotalInQty.Name = "TotalInQty"
        Me.TotalInQty.ReadOnly = True
        Me.TotalInQty.ToolTipText = "Total In Qty"
        Me.TotalInQty.Width = 80
        '
        'TotalOutQty
        '
        Me.TotalOutQty.DataPropertyName = "TotalOutQty"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.Format = "N3"
        Me.TotalOutQty.DefaultCellStyle = DataGridViewCellStyle29
        Me.TotalOutQty.HeaderText = "Total Out Qty"
        Me.TotalOutQty.MinimumWidth = 80
        Me.TotalOutQty.Name = "TotalOutQty"
        Me.TotalOutQty.ReadOnly = True
        Me.TotalOutQty.ToolTipText = "Total Out Qty"
        Me.TotalOutQty.Width = 80
        '
        'TotalQty
        '
        Me.TotalQty.DataPropertyName = "TotalQty"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle30.Format = "N3"
        Me.TotalQty.DefaultCellStyle = DataGridViewCellStyle30
        Me.TotalQty.HeaderText = "Total Qty"
        Me.TotalQty.MinimumWidth = 80
        Me.TotalQty.Name = "TotalQty"
        Me.TotalQty.ReadOnly = True
        Me.TotalQty.ToolTipText = "Total Qty"
        Me.TotalQty.Width = 80
        '
        'TotalInValue
        '
        Me.TotalInValue.DataPropertyName = "TotalInValue"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N3"
        Me.TotalInValue.DefaultCellStyle = DataGridViewCellStyle31
        Me.TotalInValue.HeaderText = "Total In Value"
        Me.TotalInValue.MinimumWidth = 90
        Me.TotalInValue.Name = "TotalInValue"
        Me.TotalInValue.ReadOnly = True
        Me.TotalInValue.ToolTipText = "Total In Value"
        Me.TotalInValue.Width = 90
        '
        'TotalOutValue
        '
        Me.TotalOutValue.DataPropertyName = "TotalOutValue"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "N3"
        Me.TotalOutValue.DefaultCellStyle = DataGridViewCellStyle32
        Me.TotalOutValue.HeaderText = "Total Out Value"
        Me.TotalOutValue.MinimumWidth = 90
        Me.TotalOutValue.Name = "TotalOutValue"
        Me.TotalOutValue.ReadOnly = True
        Me.TotalOutValue.ToolTipText = "Total Out Value"
        Me.TotalOutValue.Width = 90
        '
        'TotalValue
        '
        Me.TotalValue.DataPropertyName = "TotalValue"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle33.Format = "N3"
        Me.TotalValue.DefaultCellStyle = DataGridViewCellStyle33
        Me.TotalValue.HeaderText = "Total Value"
        Me.TotalValue.MinimumWidth = 90
        Me.TotalValue.Name = "TotalValue"
        Me.TotalValue.ReadOnly = True
        Me.TotalValue.ToolTipText = "Total Value"
        Me.TotalValue.Width = 90
        '
        'TotalPendingInQty
        '
        Me.TotalPendingInQty.DataPropertyName = "TotalPendingInQty"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.Format = "N3"
        Me.TotalPendingInQty.DefaultCellStyle = DataGridViewCellStyle34
        Me.TotalPendingInQty.HeaderText = "Total DN/RN In Qty"
        Me.TotalPendingInQty.MinimumWidth = 80
        Me.TotalPendingInQty.Name = "TotalPendingInQty"
        Me.TotalPendingInQty.ReadOnly = True
        Me.TotalPendingInQty.ToolTipText = "Total Pending In Qty"
        Me.TotalPendingInQty.Width = 80
        '
        'TotalPendingOutQty
        '
        Me.TotalPendingOutQty.DataPropertyName = "TotalPendingOutQty"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.Format = "N3"
        Me.TotalPendingOutQty.DefaultCellStyle = DataGridViewCellStyle35
        Me.TotalPendingOutQty.HeaderText = "Total DN/RN Out Qty"
        Me.TotalPendingOutQty.MinimumWidth = 80
        Me.TotalPendingOutQty.Name = "TotalPendingOutQty"
        Me.TotalPendingOutQty.ReadOnly = True
        Me.TotalPendingOutQty.ToolTipText = "Total Pending Out Qty"
        Me.TotalPendingOutQty.Width = 80
        '
        'TotalPendingQty
        '
        Me.TotalPendingQty.DataPropertyName = "TotalPendingQty"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle36.Format = "N3"
        Me.TotalPendingQty.DefaultCellStyle = DataGridViewCellStyle36
        Me.TotalPendingQty.HeaderText = "Total DN/RN Qty"
        Me.TotalPendingQty.MinimumWidth = 80
        Me.TotalPendingQty.Name = "TotalPendingQty"
        Me.TotalPendingQty.ReadOnly = True
        Me.TotalPendingQty.ToolTipText = "Total Pending Qty"
        Me.TotalPendingQty.Width = 80
        '
        'TotalPendingInValue
        '
        Me.TotalPendingInValue.DataPropertyName = "TotalPendingInValue"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Format = "N3"
        Me.TotalPendingInValue.DefaultCellStyle = DataGridViewCellStyle37
        Me.TotalPendingInValue.HeaderText = "Total DN/RN In Value"
        Me.TotalPendingInValue.MinimumWidth = 90
        Me.TotalPendingInValue.Name = "TotalPendingInValue"
        Me.TotalPendingInValue.ReadOnly = True
        Me.TotalPendingInValue.ToolTipText = "Total Pending In Value"
        Me.TotalPendingInValue.Width = 90
        '
        'TotalPendingOutValue
        '
        Me.TotalPendingOutValue.DataPropertyName = "TotalPendingOutValue"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "N3"
        Me.TotalPendingOutValue.DefaultCellStyle = DataGridViewCellStyle38
        Me.TotalPendingOutValue.HeaderText = "Total DN/RN Out Value"
        Me.TotalPendingOutValue.MinimumWidth = 90
        Me.TotalPendingOutValue.Name = "TotalPendingOutValue"
        Me.TotalPendingOutValue.ReadOnly = True
        Me.TotalPendingOutValue.ToolTipText = "Total Pending Out Value"
        Me.TotalPendingOutValue.Width = 90
        '
        'TotalPendingValue
        '
        Me.TotalPendingValue.DataPropertyName = "TotalPendingValue"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle39.Format = "N3"
        Me.TotalPendingValue.DefaultCellStyle = DataGridViewCellStyle39
        Me.TotalPendingValue.DividerWidth = 2
        Me.TotalPendingValue.HeaderText = "Total DN/RN Pending Value"
        Me.TotalPendingValue.MinimumWidth = 90
        Me.TotalPendingValue.Name = "TotalPendingValue"
        Me.TotalPendingValue.ReadOnly = True
        Me.TotalPendingValue.ToolTipText = "Total Pending Value"
        Me.TotalPendingValue.Width = 90
        '
        'allbranchcheck
        '
        Me.allbranchcheck.AutoSize = True
        Me.allbranchcheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.allbranchcheck.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.allbranchcheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.allbranchcheck.ForeColor = System.Drawing.Color.White
        Me.allbranchcheck.Location = New System.Drawing.Point(69, 113)
        Me.allbranchcheck.Name = "allbranchcheck"
        Me.allbranchcheck.Size = New System.Drawing.Size(34, 17)
        Me.allbranchcheck.TabIndex = 447
        Me.allbranchcheck.Text = "All"
        Me.allbranchcheck.UseVisualStyleBackColor = False
        '
        'LoadReportBtn
        '
        Me.LoadReportBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LoadReportBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LoadReportBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.LoadReportBtn.FlatAppearance.BorderSize = 0
        Me.LoadReportBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.LoadReportBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.LoadReportBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadReportBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LoadReportBtn.ForeColor = System.Drawing.Color.White
        Me.LoadReportBtn.Location = New System.Drawing.Point(9, 336)
        Me.LoadReportBtn.Name = "LoadReportBtn"
        Me.LoadReportBtn.Size = New System.Drawing.Size(255, 43)
        Me.LoadReportBtn.TabIndex = 446
        Me.LoadReportBtn.Text = "Load Report"
        Me.LoadReportBtn.UseVisualStyleBackColor = False
        '
        'RecalculateAllFocCostBtn
        '
        Me.RecalculateAllFocCostBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RecalculateAllFocCostBtn.FlatAppearance.BorderSize = 0
        Me.RecalculateAllFocCostBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RecalculateAllFocCostBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RecalculateAllFocCostBtn.ForeColor = System.Drawing.Color.White
        Me.RecalculateAllFocCostBtn.Location = New System.Drawing.Point(9, 385)
        Me.RecalculateAllFocCostBtn.Name = "RecalculateAllFocCostBtn"
        Me.RecalculateAllFocCostBtn.Size = New System.Drawing.Size(255, 43)
        Me.RecalculateAllFocCostBtn.TabIndex = 464
        Me.RecalculateAllFocCostBtn.Text = "Recalculate all items incl. FOC"
        Me.RecalculateAllFocCostBtn.UseVisualStyleBackColor = False
        Me.RecalculateAllFocCostBtn.Visible = False
        '
        'FocAllStatusLabel
        '
        Me.FocAllStatusLabel.AutoEllipsis = True
        Me.FocAllStatusLabel.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.FocAllStatusLabel.ForeColor = System.Drawing.Color.Black
        Me.FocAllStatusLabel.Location = New System.Drawing.Point(9, 433)
        Me.FocAllStatusLabel.Name = "FocAllStatusLabel"
        Me.FocAllStatusLabel.Size = New System.Drawing.Size(255, 35)
        Me.FocAllStatusLabel.TabIndex = 465
        Me.FocAllStatusLabel.Text = "All items / all dates / all branches"
        Me.FocAllStatusLabel.Visible = False
        '
        'ShowRecalculationCheckBox
        '
        Me.ShowRecalculationCheckBox.AutoSize = True
        Me.ShowRecalculationCheckBox.CausesValidation = False
        Me.ShowRecalculationCheckBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ShowRecalculationCheckBox.Location = New System.Drawing.Point(12, 19)
        Me.ShowRecalculationCheckBox.Name = "ShowRecalculationCheckBox"
        Me.ShowRecalculationCheckBox.Size = New System.Drawing.Size(195, 19)
        Me.ShowRecalculationCheckBox.TabIndex = 393
        Me.ShowRecalculationCheckBox.Text = "Enable editing and recalculation"
        Me.ShowRecalculationCheckBox.UseVisualStyleBackColor = True
        '
        'StockClassCmb
        '
        Me.StockClassCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StockClassCmb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StockClassCmb.FormattingEnabled = True
        Me.StockClassCmb.Items.AddRange(New Object() {"Stock Available Items", "Stock Negative Items", "Stock Zero Items", "All"})
        Me.StockClassCmb.Location = New System.Drawing.Point(106, 251)
        Me.StockClassCmb.Name = "StockClassCmb"
        Me.StockClassCmb.Size = New System.Drawing.Size(158, 21)
        Me.StockClassCmb.TabIndex = 442
        '
        'BranchCmb
        '
        Me.BranchCmb.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCmb.DisplayMember = "BranchName"
        Me.BranchCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCmb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BranchCmb.FormattingEnabled = True
        Me.BranchCmb.Location = New System.Drawing.Point(106, 111)
        Me.BranchCmb.Name = "BranchCmb"
        Me.BranchCmb.Size = New System.Drawing.Size(158, 21)
        Me.BranchCmb.TabIndex = 441
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.Button2.Location = New System.Drawing.Point(9, 251)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(98, 21)
        Me.Button2.TabIndex = 444
        Me.Button2.Text = "By Total Value"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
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
        Me.Button11.Location = New System.Drawing.Point(9, 111)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(98, 21)
        Me.Button11.TabIndex = 443
        Me.Button11.Text = "Branch"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'VeryOldDatePicker
        '
        Me.VeryOldDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.VeryOldDatePicker.Location = New System.Drawing.Point(310, 69)
        Me.VeryOldDatePicker.Name = "VeryOldDatePicker"
        Me.VeryOldDatePicker.Size = New System.Drawing.Size(151, 20)
        Me.VeryOldDatePicker.TabIndex = 448
        '
        'OpeningDatePicker
        '
        Me.OpeningDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OpeningDatePicker.Location = New System.Drawing.Point(310, 95)
        Me.OpeningDatePicker.Name = "OpeningDatePicker"
        Me.OpeningDatePicker.Size = New System.Drawing.Size(151, 20)
        Me.OpeningDatePicker.TabIndex = 449
        '
        'CurrentPeriodToPic
        '
        Me.CurrentPeriodToPic.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CurrentPeriodToPic.Location = New System.Drawing.Point(106, 166)
        Me.CurrentPeriodToPic.Name = "CurrentPeriodToPic"
        Me.CurrentPeriodToPic.Size = New System.Drawing.Size(158, 20)
        Me.CurrentPeriodToPic.TabIndex = 451
        '
        'CurrentPeriodFromPic
        '
        Me.CurrentPeriodFromPic.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.CurrentPeriodFromPic.Location = New System.Drawing.Point(106, 139)
        Me.CurrentPeriodFromPic.Name = "CurrentPeriodFromPic"
        Me.CurrentPeriodFromPic.Size = New System.Drawing.Size(158, 20)
        Me.CurrentPeriodFromPic.TabIndex = 450
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 283.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 480.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(283, 586)
        Me.TableLayoutPanel1.TabIndex = 452
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Label6)
        Me.Panel2.Controls.Add(Me.OpeningDatePicker)
        Me.Panel2.Controls.Add(Me.VeryOldDatePicker)
        Me.Panel2.Controls.Add(Me.ComLogoPictureBox)
        Me.Panel2.Controls.Add(Me.ComAddressTextBox)
        Me.Panel2.Controls.Add(Label3)
        Me.Panel2.Controls.Add(Me.ComNameTextBox)
        Me.Panel2.Controls.Add(Label1)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Me.ComTaxNoTextBox)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(11, 18)
        Me.Panel2.TabIndex = 1
        '
        'ComLogoPictureBox
        '
        Me.ComLogoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' Mono's Binding constructor drops formattingEnabled; set again so a NULL logo is skipped for this
        ' control instead of stopping the push to every CompanyTBL control.
        Me.ComLogoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.CompanyTBLBindingSource, "ComLogo", True) With {.FormattingEnabled = True})
        Me.ComLogoPictureBox.Location = New System.Drawing.Point(20, 21)
        Me.ComLogoPictureBox.Name = "ComLogoPictureBox"
        Me.ComLogoPictureBox.Size = New System.Drawing.Size(118, 108)
        Me.ComLogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ComLogoPictureBox.TabIndex = 457
        Me.ComLogoPictureBox.TabStop = False
        '
        'CompanyTBLBindingSource
        '
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ComAddressTextBox
        '
        Me.ComAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComAddress", True))
        Me.ComAddressTextBox.Location = New System.Drawing.Point(394, 190)
        Me.ComAddressTextBox.Multiline = True
        Me.ComAddressTextBox.Name = "ComAddressTextBox"
        Me.ComAddressTextBox.Size = New System.Drawing.Size(157, 49)
        Me.ComAddressTextBox.TabIndex = 456
        '
        'ComNameTextBox
        '
        Me.ComNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComName", True))
        Me.ComNameTextBox.Location = New System.Drawing.Point(394, 138)
        Me.ComNameTextBox.Name = "ComNameTextBox"
        Me.ComNameTextBox.Size = New System.Drawing.Size(157, 20)
        Me.ComNameTextBox.TabIndex = 454
        '
        'ComTaxNoTextBox
        '
        Me.ComTaxNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComTaxNo", True))
        Me.ComTaxNoTextBox.Location = New System.Drawing.Point(394, 164)
        Me.ComTaxNoTextBox.Name = "ComTaxNoTextBox"
        Me.ComTaxNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ComTaxNoTextBox.TabIndex = 455
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.MoveLbl)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Manufacturer)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.CatergoryNm)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.ShowCategoryColumns)
        Me.Panel1.Controls.Add(Me.StockClassCmb)
        Me.Panel1.Controls.Add(Me.ShowAll)
        Me.Panel1.Controls.Add(Me.ShowTotalOnlyRadio)
        Me.Panel1.Controls.Add(Me.PendingCheckBox)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.LoadReportBtn)
        Me.Panel1.Controls.Add(Me.RecalculateAllFocCostBtn)
        Me.Panel1.Controls.Add(Me.FocAllStatusLabel)
        Me.Panel1.Controls.Add(Me.CurrentPeriodToPic)
        Me.Panel1.Controls.Add(Me.BranchCmb)
        Me.Panel1.Controls.Add(Me.CurrentPeriodFromPic)
        Me.Panel1.Controls.Add(Me.allbranchcheck)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(277, 474)
        Me.Panel1.TabIndex = 0
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.Black
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(277, 36)
        Me.MoveLbl.TabIndex = 462
        Me.MoveLbl.Text = "Inventory Value Report"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(9, 306)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(98, 21)
        Me.Button7.TabIndex = 461
        Me.Button7.Text = "Manufacturer"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Manufacturer
        '
        Me.Manufacturer.DataSource = Me.ManufacturerTblBindingSource
        Me.Manufacturer.DisplayMember = "ManufacturerName"
        Me.Manufacturer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Manufacturer.FormattingEnabled = True
        Me.Manufacturer.Location = New System.Drawing.Point(106, 306)
        Me.Manufacturer.Name = "Manufacturer"
        Me.Manufacturer.Size = New System.Drawing.Size(158, 21)
        Me.Manufacturer.TabIndex = 460
        '
        'ManufacturerTblBindingSource
        '
        Me.ManufacturerTblBindingSource.DataMember = "ManufacturerTbl"
        Me.ManufacturerTblBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.Button6.Location = New System.Drawing.Point(9, 278)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(98, 21)
        Me.Button6.TabIndex = 459
        Me.Button6.Text = "Category"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'CatergoryNm
        '
        Me.CatergoryNm.DataSource = Me.CategoryHeadBindingSource
        Me.CatergoryNm.DisplayMember = "CategoryName"
        Me.CatergoryNm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CatergoryNm.FormattingEnabled = True
        Me.CatergoryNm.Location = New System.Drawing.Point(106, 278)
        Me.CatergoryNm.Name = "CatergoryNm"
        Me.CatergoryNm.Size = New System.Drawing.Size(158, 21)
        Me.CatergoryNm.TabIndex = 458
        '
        'CategoryHeadBindingSource
        '
        Me.CategoryHeadBindingSource.DataMember = "CategoryHead"
        Me.CategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ShowCategoryColumns
        '
        Me.ShowCategoryColumns.AutoSize = True
        Me.ShowCategoryColumns.Location = New System.Drawing.Point(9, 225)
        Me.ShowCategoryColumns.Name = "ShowCategoryColumns"
        Me.ShowCategoryColumns.Size = New System.Drawing.Size(200, 17)
        Me.ShowCategoryColumns.TabIndex = 457
        Me.ShowCategoryColumns.Text = "Show Mode, Category, Manufacturer"
        Me.ShowCategoryColumns.UseVisualStyleBackColor = True
        '
        'ShowAll
        '
        Me.ShowAll.AutoSize = True
        Me.ShowAll.Location = New System.Drawing.Point(9, 86)
        Me.ShowAll.Name = "ShowAll"
        Me.ShowAll.Size = New System.Drawing.Size(219, 17)
        Me.ShowAll.TabIndex = 456
        Me.ShowAll.Text = "Show Opening, Current And Total Values"
        Me.ShowAll.UseVisualStyleBackColor = True
        '
        'ShowTotalOnlyRadio
        '
        Me.ShowTotalOnlyRadio.AutoSize = True
        Me.ShowTotalOnlyRadio.Checked = True
        Me.ShowTotalOnlyRadio.Location = New System.Drawing.Point(9, 63)
        Me.ShowTotalOnlyRadio.Name = "ShowTotalOnlyRadio"
        Me.ShowTotalOnlyRadio.Size = New System.Drawing.Size(138, 17)
        Me.ShowTotalOnlyRadio.TabIndex = 455
        Me.ShowTotalOnlyRadio.TabStop = True
        Me.ShowTotalOnlyRadio.Text = "Show Total Values Only"
        Me.ShowTotalOnlyRadio.UseVisualStyleBackColor = True
        '
        'PendingCheckBox
        '
        Me.PendingCheckBox.AutoSize = True
        Me.PendingCheckBox.Location = New System.Drawing.Point(9, 199)
        Me.PendingCheckBox.Name = "PendingCheckBox"
        Me.PendingCheckBox.Size = New System.Drawing.Size(255, 17)
        Me.PendingCheckBox.TabIndex = 454
        Me.PendingCheckBox.Text = "Show Receipt Note and Delivery Note (Pending)"
        Me.PendingCheckBox.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(9, 165)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(98, 21)
        Me.Button3.TabIndex = 453
        Me.Button3.Text = "To Date"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Button1.Location = New System.Drawing.Point(9, 138)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(98, 21)
        Me.Button1.TabIndex = 452
        Me.Button1.Text = "From Date"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Panel11)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(283, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(941, 57)
        Me.Panel7.TabIndex = 453
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.PrintBtn)
        Me.Panel11.Controls.Add(Me.HomeBtn)
        Me.Panel11.Controls.Add(Me.TrackBtn)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(232, 57)
        Me.Panel11.TabIndex = 22262
        Me.Panel11.Visible = False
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
        Me.PrintBtn.Location = New System.Drawing.Point(133, 6)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(45, 45)
        Me.PrintBtn.TabIndex = 22259
        Me.PrintBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PrintBtn.UseVisualStyleBackColor = False
        '
        'HomeBtn
        '
        Me.HomeBtn.AccessibleName = "Home"
        Me.HomeBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HomeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.HomeBtn.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.HomeBtn.FlatAppearance.BorderSize = 0
        Me.HomeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.HomeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.HomeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HomeBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeBtn.ForeColor = System.Drawing.Color.White
        Me.HomeBtn.Image = CType(resources.GetObject("HomeBtn.Image"), System.Drawing.Image)
        Me.HomeBtn.Location = New System.Drawing.Point(7, 6)
        Me.HomeBtn.Name = "HomeBtn"
        Me.HomeBtn.Size = New System.Drawing.Size(124, 45)
        Me.HomeBtn.TabIndex = 22261
        Me.HomeBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HomeBtn.UseVisualStyleBackColor = False
        '
        'TrackBtn
        '
        Me.TrackBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TrackBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TrackBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TrackBtn.FlatAppearance.BorderSize = 0
        Me.TrackBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.TrackBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.TrackBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TrackBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TrackBtn.ForeColor = System.Drawing.Color.White
        Me.TrackBtn.Image = CType(resources.GetObject("TrackBtn.Image"), System.Drawing.Image)
        Me.TrackBtn.Location = New System.Drawing.Point(180, 6)
        Me.TrackBtn.Name = "TrackBtn"
        Me.TrackBtn.Size = New System.Drawing.Size(45, 45)
        Me.TrackBtn.TabIndex = 22260
        Me.TrackBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TrackBtn.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.ShowRecalculationCheckBox)
        Me.Panel8.Controls.Add(Me.Button4)
        Me.Panel8.Controls.Add(Me.CloseBtn)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel8.Location = New System.Drawing.Point(542, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(399, 57)
        Me.Panel8.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(273, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 57)
        Me.Button4.TabIndex = 395
        Me.Button4.Text = "_"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.SystemColors.Control
        Me.CloseBtn.Dock = System.Windows.Forms.DockStyle.Right
        Me.CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CloseBtn.FlatAppearance.BorderSize = 0
        Me.CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseBtn.ForeColor = System.Drawing.Color.Black
        Me.CloseBtn.Location = New System.Drawing.Point(315, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(84, 57)
        Me.CloseBtn.TabIndex = 394
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(283, 57)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(941, 529)
        Me.TabControl1.TabIndex = 454
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(933, 500)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Report"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ReportViewer1)
        Me.TabPage2.Controls.Add(Me.PreviewExportBottomPanel)
        Me.TabPage2.Controls.Add(Me.PreviewExportTopPanel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(933, 500)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Print"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 43)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(927, 414)
        Me.ReportViewer1.TabIndex = 0
        '
        'PreviewExportBottomPanel
        '
        Me.PreviewExportBottomPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PreviewExportBottomPanel.Controls.Add(Me.PreviewExportStatus)
        Me.PreviewExportBottomPanel.Controls.Add(Me.PreviewExportBottomBtn)
        Me.PreviewExportBottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PreviewExportBottomPanel.Location = New System.Drawing.Point(3, 457)
        Me.PreviewExportBottomPanel.Name = "PreviewExportBottomPanel"
        Me.PreviewExportBottomPanel.Padding = New System.Windows.Forms.Padding(8, 4, 8, 4)
        Me.PreviewExportBottomPanel.Size = New System.Drawing.Size(927, 40)
        Me.PreviewExportBottomPanel.TabIndex = 1
        '
        'PreviewExportStatus
        '
        Me.PreviewExportStatus.AutoEllipsis = True
        Me.PreviewExportStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviewExportStatus.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PreviewExportStatus.Location = New System.Drawing.Point(8, 4)
        Me.PreviewExportStatus.Name = "PreviewExportStatus"
        Me.PreviewExportStatus.Size = New System.Drawing.Size(751, 32)
        Me.PreviewExportStatus.TabIndex = 0
        Me.PreviewExportStatus.Text = "Open a print preview to export."
        Me.PreviewExportStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviewExportBottomBtn
        '
        Me.PreviewExportBottomBtn.Dock = System.Windows.Forms.DockStyle.Right
        Me.PreviewExportBottomBtn.Enabled = False
        Me.PreviewExportBottomBtn.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PreviewExportBottomBtn.Location = New System.Drawing.Point(759, 4)
        Me.PreviewExportBottomBtn.Name = "PreviewExportBottomBtn"
        Me.PreviewExportBottomBtn.Size = New System.Drawing.Size(160, 32)
        Me.PreviewExportBottomBtn.TabIndex = 1
        Me.PreviewExportBottomBtn.Text = "Export preview..."
        Me.PreviewExportBottomBtn.UseVisualStyleBackColor = True
        '
        'PreviewExportTopPanel
        '
        Me.PreviewExportTopPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PreviewExportTopPanel.Controls.Add(Me.PreviewExportTitle)
        Me.PreviewExportTopPanel.Controls.Add(Me.PreviewExportTopBtn)
        Me.PreviewExportTopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.PreviewExportTopPanel.Location = New System.Drawing.Point(3, 3)
        Me.PreviewExportTopPanel.Name = "PreviewExportTopPanel"
        Me.PreviewExportTopPanel.Padding = New System.Windows.Forms.Padding(8, 4, 8, 4)
        Me.PreviewExportTopPanel.Size = New System.Drawing.Size(927, 40)
        Me.PreviewExportTopPanel.TabIndex = 2
        '
        'PreviewExportTitle
        '
        Me.PreviewExportTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviewExportTitle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PreviewExportTitle.Location = New System.Drawing.Point(8, 4)
        Me.PreviewExportTitle.Name = "PreviewExportTitle"
        Me.PreviewExportTitle.Size = New System.Drawing.Size(751, 32)
        Me.PreviewExportTitle.TabIndex = 0
        Me.PreviewExportTitle.Text = "PRINT PREVIEW"
        Me.PreviewExportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviewExportTopBtn
        '
        Me.PreviewExportTopBtn.Dock = System.Windows.Forms.DockStyle.Right
        Me.PreviewExportTopBtn.Enabled = False
        Me.PreviewExportTopBtn.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.PreviewExportTopBtn.Location = New System.Drawing.Point(759, 4)
        Me.PreviewExportTopBtn.Name = "PreviewExportTopBtn"
        Me.PreviewExportTopBtn.Size = New System.Drawing.Size(160, 32)
        Me.PreviewExportTopBtn.TabIndex = 1
        Me.PreviewExportTopBtn.Text = "Export preview..."
        Me.PreviewExportTopBtn.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TrackingLayout)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(933, 500)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Tracking"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TrackingLayout
        '
        Me.TrackingLayout.ColumnCount = 1
        Me.TrackingLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TrackingLayout.Controls.Add(Me.TrackingScopeLabel, 0, 0)
        Me.TrackingLayout.Controls.Add(Me.TrackingLegendPanel, 0, 1)
        Me.TrackingLayout.Controls.Add(Me.TrackingSplitContainer, 0, 2)
        Me.TrackingLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackingLayout.Location = New System.Drawing.Point(3, 3)
        Me.TrackingLayout.Name = "TrackingLayout"
        Me.TrackingLayout.RowCount = 3
        Me.TrackingLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TrackingLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TrackingLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TrackingLayout.Size = New System.Drawing.Size(927, 494)
        Me.TrackingLayout.TabIndex = 0
        '
        'TrackingScopeLabel
        '
        Me.TrackingScopeLabel.AutoEllipsis = True
        Me.TrackingScopeLabel.BackColor = System.Drawing.Color.White
        Me.TrackingScopeLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackingScopeLabel.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TrackingScopeLabel.ForeColor = System.Drawing.Color.Black
        Me.TrackingScopeLabel.Location = New System.Drawing.Point(0, 0)
        Me.TrackingScopeLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackingScopeLabel.Name = "TrackingScopeLabel"
        Me.TrackingScopeLabel.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TrackingScopeLabel.Size = New System.Drawing.Size(927, 26)
        Me.TrackingScopeLabel.TabIndex = 0
        Me.TrackingScopeLabel.Text = "Select an item and click Track."
        Me.TrackingScopeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackingLegendPanel
        '
        Me.TrackingLegendPanel.Controls.Add(Me.TrackingOpeningLegend)
        Me.TrackingLegendPanel.Controls.Add(Me.TrackingCurrentLegend)
        Me.TrackingLegendPanel.Controls.Add(Me.RecalculateFocCostBtn)
        Me.TrackingLegendPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackingLegendPanel.Location = New System.Drawing.Point(0, 26)
        Me.TrackingLegendPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackingLegendPanel.Name = "TrackingLegendPanel"
        Me.TrackingLegendPanel.Size = New System.Drawing.Size(927, 26)
        Me.TrackingLegendPanel.TabIndex = 1
        Me.TrackingLegendPanel.WrapContents = False
        '
        'TrackingOpeningLegend
        '
        Me.TrackingOpeningLegend.AutoSize = True
        Me.TrackingOpeningLegend.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.TrackingOpeningLegend.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.TrackingOpeningLegend.ForeColor = System.Drawing.Color.Black
        Me.TrackingOpeningLegend.Location = New System.Drawing.Point(0, 0)
        Me.TrackingOpeningLegend.Margin = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.TrackingOpeningLegend.Name = "TrackingOpeningLegend"
        Me.TrackingOpeningLegend.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TrackingOpeningLegend.Size = New System.Drawing.Size(102, 19)
        Me.TrackingOpeningLegend.TabIndex = 0
        Me.TrackingOpeningLegend.Text = "Opening period"
        Me.TrackingOpeningLegend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackingCurrentLegend
        '
        Me.TrackingCurrentLegend.AutoSize = True
        Me.TrackingCurrentLegend.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.TrackingCurrentLegend.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.TrackingCurrentLegend.ForeColor = System.Drawing.Color.Black
        Me.TrackingCurrentLegend.Location = New System.Drawing.Point(110, 0)
        Me.TrackingCurrentLegend.Margin = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.TrackingCurrentLegend.Name = "TrackingCurrentLegend"
        Me.TrackingCurrentLegend.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TrackingCurrentLegend.Size = New System.Drawing.Size(95, 19)
        Me.TrackingCurrentLegend.TabIndex = 1
        Me.TrackingCurrentLegend.Text = "Current period"
        Me.TrackingCurrentLegend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RecalculateFocCostBtn
        '
        Me.RecalculateFocCostBtn.AutoSize = True
        Me.RecalculateFocCostBtn.Enabled = False
        Me.RecalculateFocCostBtn.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.RecalculateFocCostBtn.Location = New System.Drawing.Point(221, 0)
        Me.RecalculateFocCostBtn.Margin = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.RecalculateFocCostBtn.Name = "RecalculateFocCostBtn"
        Me.RecalculateFocCostBtn.Size = New System.Drawing.Size(190, 25)
        Me.RecalculateFocCostBtn.TabIndex = 2
        Me.RecalculateFocCostBtn.Text = "Recalculate cost incl. FOC"
        Me.RecalculateFocCostBtn.UseVisualStyleBackColor = True
        Me.RecalculateFocCostBtn.Visible = False
        '
        'TrackingSplitContainer
        '
        Me.TrackingSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackingSplitContainer.Location = New System.Drawing.Point(0, 52)
        Me.TrackingSplitContainer.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackingSplitContainer.Name = "TrackingSplitContainer"
        Me.TrackingSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'TrackingSplitContainer.Panel1
        '
        Me.TrackingSplitContainer.Panel1.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.TrackingSplitContainer.Panel1.Controls.Add(Me.TrackingClearedTotals)
        Me.TrackingSplitContainer.Panel1.Controls.Add(Me.TrackingClearedTitle)
        Me.TrackingSplitContainer.Panel1MinSize = 100
        '
        'TrackingSplitContainer.Panel2
        '
        Me.TrackingSplitContainer.Panel2.Controls.Add(Me.UnclearedTransactionsDataGridView)
        Me.TrackingSplitContainer.Panel2.Controls.Add(Me.TrackingUnclearedTotals)
        Me.TrackingSplitContainer.Panel2.Controls.Add(Me.TrackingUnclearedTitle)
        Me.TrackingSplitContainer.Panel2MinSize = 100
        Me.TrackingSplitContainer.Size = New System.Drawing.Size(927, 442)
        Me.TrackingSplitContainer.SplitterDistance = 250
        Me.TrackingSplitContainer.SplitterWidth = 6
        Me.TrackingSplitContainer.TabIndex = 2
        '
        'TransactionsTBLDataGridView
        '
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.TransactionsTBLDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle40
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TransactionsTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionsTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.TransactionsTBLDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.TransactionsTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle41.Padding = New System.Windows.Forms.Padding(6, 5, 6, 5)
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TransactionsTBLDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.TransactionsTBLDataGridView.ColumnHeadersHeight = 25
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.FocInQty, Me.FocOutQty, Me.MTotalCost, Me.InValue, Me.OutValue, Me.ComBalance})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(49, Byte), Integer))
        DataGridViewCellStyle42.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle42
        Me.TransactionsTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransactionsTBLDataGridView.EnableHeadersVisualStyles = False
        Me.TransactionsTBLDataGridView.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.TransactionsTBLDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(0, 24)
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.RowHeadersVisible = False
        Me.TransactionsTBLDataGridView.RowTemplate.Height = 30
        Me.TransactionsTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(927, 184)
        Me.TransactionsTBLDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "MDate"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.Format = "d"
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn15.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 90
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MVoucherName"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn3.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "MInvNo"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn11.HeaderText = "Inv. No."
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 90
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "MBranch"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridViewTextBoxColumn21.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 95
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "MSlNo"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewTextBoxColumn22.HeaderText = "Sl. No."
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 60
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "MItemName"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridViewTextBoxColumn23.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 220
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "MItemCode"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn25.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 110
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "MQtyIN"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.Format = "N3"
        DataGridViewCellStyle50.NullValue = "0.000"
        Me.DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn38.HeaderText = "In Qty"
        Me.DataGridViewTextBoxColumn38.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Width = 80
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "MQtyOUT"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.Format = "N3"
        DataGridViewCellStyle51.NullValue = "0.000"
        Me.DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn39.HeaderText = "Out Qty"
        Me.DataGridViewTextBoxColumn39.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Width = 80
        '
        'FocInQty
        '
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.Format = "N3"
        DataGridViewCellStyle52.NullValue = "0.000"
        Me.FocInQty.DefaultCellStyle = DataGridViewCellStyle52
        Me.FocInQty.HeaderText = "FOC In Qty"
        Me.FocInQty.MinimumWidth = 100
        Me.FocInQty.Name = "FocInQty"
        Me.FocInQty.ReadOnly = True
        Me.FocInQty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FocInQty.ToolTipText = "Free quantity from the incoming transaction, in its original transaction unit; a" &
    "lready included in stock quantity."
        '
        'FocOutQty
        '
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle53.Format = "N3"
        DataGridViewCellStyle53.NullValue = "0.000"
        Me.FocOutQty.DefaultCellStyle = DataGridViewCellStyle53
        Me.FocOutQty.HeaderText = "FOC Out Qty"
        Me.FocOutQty.MinimumWidth = 100
        Me.FocOutQty.Name = "FocOutQty"
        Me.FocOutQty.ReadOnly = True
        Me.FocOutQty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FocOutQty.ToolTipText = "Free quantity from the outgoing transaction, in its original transaction unit; al" &
    "ready included in stock quantity."
        '
        'MTotalCost
        '
        Me.MTotalCost.DataPropertyName = "MTotalCost"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle54.Format = "N3"
        DataGridViewCellStyle54.NullValue = "0.000"
        Me.MTotalCost.DefaultCellStyle = DataGridViewCellStyle54
        Me.MTotalCost.HeaderText = "Cost Value"
        Me.MTotalCost.MinimumWidth = 90
        Me.MTotalCost.Name = "MTotalCost"
        Me.MTotalCost.ReadOnly = True
        Me.MTotalCost.Visible = False
        Me.MTotalCost.Width = 90
        '
        'InValue
        '
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle55.Format = "N3"
        DataGridViewCellStyle55.NullValue = "0.000"
        Me.InValue.DefaultCellStyle = DataGridViewCellStyle55
        Me.InValue.HeaderText = "In Value"
        Me.InValue.MinimumWidth = 90
        Me.InValue.Name = "InValue"
        Me.InValue.ReadOnly = True
        Me.InValue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.InValue.Width = 90
        '
        'OutValue
        '
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle56.Format = "N3"
        DataGridViewCellStyle56.NullValue = "0.000"
        Me.OutValue.DefaultCellStyle = DataGridViewCellStyle56
        Me.OutValue.HeaderText = "Out Value"
        Me.OutValue.MinimumWidth = 90
        Me.OutValue.Name = "OutValue"
        Me.OutValue.ReadOnly = True
        Me.OutValue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OutValue.Width = 90
        '
        'ComBalance
        '
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle57.Format = "N3"
        DataGridViewCellStyle57.NullValue = "0.000"
        Me.ComBalance.DefaultCellStyle = DataGridViewCellStyle57
        Me.ComBalance.HeaderText = "Balance"
        Me.ComBalance.MinimumWidth = 90
        Me.ComBalance.Name = "ComBalance"
        Me.ComBalance.ReadOnly = True
        Me.ComBalance.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ComBalance.Width = 90
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TrackingClearedTotals
        '
        Me.TrackingClearedTotals.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.TrackingClearedTotals.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TrackingClearedTotals.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TrackingClearedTotals.ForeColor = System.Drawing.Color.Black
        Me.TrackingClearedTotals.Location = New System.Drawing.Point(0, 208)
        Me.TrackingClearedTotals.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackingClearedTotals.Name = "TrackingClearedTotals"
        Me.TrackingClearedTotals.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TrackingClearedTotals.Size = New System.Drawing.Size(927, 42)
        Me.TrackingClearedTotals.TabIndex = 1
        Me.TrackingClearedTotals.Text = "In Qty: 0.000    Out Qty: 0.000    Net Qty: 0.000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In Value: 0.000    Out Value: 0.000    Balance: 0.000"
        Me.TrackingClearedTotals.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackingClearedTitle
        '
        Me.TrackingClearedTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.TrackingClearedTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.TrackingClearedTitle.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TrackingClearedTitle.ForeColor = System.Drawing.Color.Black
        Me.TrackingClearedTitle.Location = New System.Drawing.Point(0, 0)
        Me.TrackingClearedTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackingClearedTitle.Name = "TrackingClearedTitle"
        Me.TrackingClearedTitle.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TrackingClearedTitle.Size = New System.Drawing.Size(927, 24)
        Me.TrackingClearedTitle.TabIndex = 2
        Me.TrackingClearedTitle.Text = "Cleared movements"
        Me.TrackingClearedTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnclearedTransactionsDataGridView
        '
        Me.UnclearedTransactionsDataGridView.AllowUserToAddRows = False
        Me.UnclearedTransactionsDataGridView.AllowUserToDeleteRows = False
        Me.UnclearedTransactionsDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.UnclearedTransactionsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle58
        Me.UnclearedTransactionsDataGridView.AutoGenerateColumns = False
        Me.UnclearedTransactionsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.UnclearedTransactionsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UnclearedTransactionsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.UnclearedTransactionsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.UnclearedTransactionsDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle59.BackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        DataGridViewCellStyle59.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle59.Padding = New System.Windows.Forms.Padding(6, 5, 6, 5)
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UnclearedTransactionsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle59
        Me.UnclearedTransactionsDataGridView.ColumnHeadersHeight = 25
        Me.UnclearedTransactionsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UnclearedDate, Me.UnclearedVoucher, Me.UnclearedInvoice, Me.UnclearedBranch, Me.UnclearedSerial, Me.UnclearedItemName, Me.UnclearedItemCode, Me.UnclearedInQty, Me.UnclearedOutQty, Me.UnclearedFocInQty, Me.UnclearedFocOutQty, Me.UnclearedCost, Me.UnclearedInValue, Me.UnclearedOutValue, Me.UnclearedBalance})
        Me.UnclearedTransactionsDataGridView.DataSource = Me.UnclearedTrackingBindingSource
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(49, Byte), Integer))
        DataGridViewCellStyle60.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UnclearedTransactionsDataGridView.DefaultCellStyle = DataGridViewCellStyle60
        Me.UnclearedTransactionsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UnclearedTransactionsDataGridView.EnableHeadersVisualStyles = False
        Me.UnclearedTransactionsDataGridView.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.UnclearedTransactionsDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.UnclearedTransactionsDataGridView.Location = New System.Drawing.Point(0, 24)
        Me.UnclearedTransactionsDataGridView.Name = "UnclearedTransactionsDataGridView"
        Me.UnclearedTransactionsDataGridView.RowHeadersVisible = False
        Me.UnclearedTransactionsDataGridView.RowTemplate.Height = 30
        Me.UnclearedTransactionsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.UnclearedTransactionsDataGridView.Size = New System.Drawing.Size(927, 120)
        Me.UnclearedTransactionsDataGridView.TabIndex = 0
        '
        'UnclearedDate
        '
        Me.UnclearedDate.DataPropertyName = "MDate"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle61.Format = "d"
        Me.UnclearedDate.DefaultCellStyle = DataGridViewCellStyle61
        Me.UnclearedDate.HeaderText = "Date"
        Me.UnclearedDate.Name = "UnclearedDate"
        Me.UnclearedDate.ReadOnly = True
        Me.UnclearedDate.Width = 90
        '
        'UnclearedVoucher
        '
        Me.UnclearedVoucher.DataPropertyName = "MVoucherName"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.UnclearedVoucher.DefaultCellStyle = DataGridViewCellStyle62
        Me.UnclearedVoucher.HeaderText = "Voucher"
        Me.UnclearedVoucher.Name = "UnclearedVoucher"
        Me.UnclearedVoucher.ReadOnly = True
        Me.UnclearedVoucher.Width = 120
        '
        'UnclearedInvoice
        '
        Me.UnclearedInvoice.DataPropertyName = "MInvNo"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.UnclearedInvoice.DefaultCellStyle = DataGridViewCellStyle63
        Me.UnclearedInvoice.HeaderText = "Inv. No."
        Me.UnclearedInvoice.Name = "UnclearedInvoice"
        Me.UnclearedInvoice.ReadOnly = True
        Me.UnclearedInvoice.Width = 90
        '
        'UnclearedBranch
        '
        Me.UnclearedBranch.DataPropertyName = "MBranch"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.UnclearedBranch.DefaultCellStyle = DataGridViewCellStyle64
        Me.UnclearedBranch.HeaderText = "Branch"
        Me.UnclearedBranch.Name = "UnclearedBranch"
        Me.UnclearedBranch.ReadOnly = True
        Me.UnclearedBranch.Width = 95
        '
        'UnclearedSerial
        '
        Me.UnclearedSerial.DataPropertyName = "MSlNo"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.UnclearedSerial.DefaultCellStyle = DataGridViewCellStyle65
        Me.UnclearedSerial.HeaderText = "Sl. No."
        Me.UnclearedSerial.Name = "UnclearedSerial"
        Me.UnclearedSerial.ReadOnly = True
        Me.UnclearedSerial.Width = 60
        '
        'UnclearedItemName
        '
        Me.UnclearedItemName.DataPropertyName = "MItemName"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.UnclearedItemName.DefaultCellStyle = DataGridViewCellStyle66
        Me.UnclearedItemName.HeaderText = "Item Name"
        Me.UnclearedItemName.Name = "UnclearedItemName"
        Me.UnclearedItemName.ReadOnly = True
        Me.UnclearedItemName.Width = 220
        '
        'UnclearedItemCode
        '
        Me.UnclearedItemCode.DataPropertyName = "MItemCode"
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.UnclearedItemCode.DefaultCellStyle = DataGridViewCellStyle67
        Me.UnclearedItemCode.HeaderText = "Item Code"
        Me.UnclearedItemCode.Name = "UnclearedItemCode"
        Me.UnclearedItemCode.ReadOnly = True
        Me.UnclearedItemCode.Width = 110
        '
        'UnclearedInQty
        '
        Me.UnclearedInQty.DataPropertyName = "MQtyIN"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle68.Format = "N3"
        DataGridViewCellStyle68.NullValue = "0.000"
        Me.UnclearedInQty.DefaultCellStyle = DataGridViewCellStyle68
        Me.UnclearedInQty.HeaderText = "In Qty"
        Me.UnclearedInQty.MinimumWidth = 80
        Me.UnclearedInQty.Name = "UnclearedInQty"
        Me.UnclearedInQty.ReadOnly = True
        Me.UnclearedInQty.Width = 80
        '
        'UnclearedOutQty
        '
        Me.UnclearedOutQty.DataPropertyName = "MQtyOUT"
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle69.Format = "N3"
        DataGridViewCellStyle69.NullValue = "0.000"
        Me.UnclearedOutQty.DefaultCellStyle = DataGridViewCellStyle69
        Me.UnclearedOutQty.HeaderText = "Out Qty"
        Me.UnclearedOutQty.MinimumWidth = 80
        Me.UnclearedOutQty.Name = "UnclearedOutQty"
        Me.UnclearedOutQty.ReadOnly = True
        Me.UnclearedOutQty.Width = 80
        '
        'UnclearedFocInQty
        '
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle70.Format = "N3"
        DataGridViewCellStyle70.NullValue = "0.000"
        Me.UnclearedFocInQty.DefaultCellStyle = DataGridViewCellStyle70
        Me.UnclearedFocInQty.HeaderText = "FOC In Qty"
        Me.UnclearedFocInQty.MinimumWidth = 100
        Me.UnclearedFocInQty.Name = "UnclearedFocInQty"
        Me.UnclearedFocInQty.ReadOnly = True
        Me.UnclearedFocInQty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.UnclearedFocInQty.ToolTipText = "Free quantity from the incoming transaction, in its original transaction unit; a" &
    "lready included in stock quantity."
        '
        'UnclearedFocOutQty
        '
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle71.Format = "N3"
        DataGridViewCellStyle71.NullValue = "0.000"
        Me.UnclearedFocOutQty.DefaultCellStyle = DataGridViewCellStyle71
        Me.UnclearedFocOutQty.HeaderText = "FOC Out Qty"
        Me.UnclearedFocOutQty.MinimumWidth = 100
        Me.UnclearedFocOutQty.Name = "UnclearedFocOutQty"
        Me.UnclearedFocOutQty.ReadOnly = True
        Me.UnclearedFocOutQty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.UnclearedFocOutQty.ToolTipText = "Free quantity from the outgoing transaction, in its original transaction unit; al" &
    "ready included in stock quantity."
        '
        'UnclearedCost
        '
        Me.UnclearedCost.DataPropertyName = "MTotalCost"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle72.Format = "N3"
        DataGridViewCellStyle72.NullValue = "0.000"
        Me.UnclearedCost.DefaultCellStyle = DataGridViewCellStyle72
        Me.UnclearedCost.HeaderText = "Cost Value"
        Me.UnclearedCost.MinimumWidth = 90
        Me.UnclearedCost.Name = "UnclearedCost"
        Me.UnclearedCost.ReadOnly = True
        Me.UnclearedCost.Visible = False
        Me.UnclearedCost.Width = 90
        '
        'UnclearedInValue
        '
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle73.Format = "N3"
        DataGridViewCellStyle73.NullValue = "0.000"
        Me.UnclearedInValue.DefaultCellStyle = DataGridViewCellStyle73
        Me.UnclearedInValue.HeaderText = "In Value"
        Me.UnclearedInValue.MinimumWidth = 90
        Me.UnclearedInValue.Name = "UnclearedInValue"
        Me.UnclearedInValue.ReadOnly = True
        Me.UnclearedInValue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.UnclearedInValue.Width = 90
        '
        'UnclearedOutValue
        '
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle74.Format = "N3"
        DataGridViewCellStyle74.NullValue = "0.000"
        Me.UnclearedOutValue.DefaultCellStyle = DataGridViewCellStyle74
        Me.UnclearedOutValue.HeaderText = "Out Value"
        Me.UnclearedOutValue.MinimumWidth = 90
        Me.UnclearedOutValue.Name = "UnclearedOutValue"
        Me.UnclearedOutValue.ReadOnly = True
        Me.UnclearedOutValue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.UnclearedOutValue.Width = 90
        '
        'UnclearedBalance
        '
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle75.Format = "N3"
        DataGridViewCellStyle75.NullValue = "0.000"
        Me.UnclearedBalance.DefaultCellStyle = DataGridViewCellStyle75
        Me.UnclearedBalance.HeaderText = "Balance"
        Me.UnclearedBalance.MinimumWidth = 90
        Me.UnclearedBalance.Name = "UnclearedBalance"
        Me.UnclearedBalance.ReadOnly = True
        Me.UnclearedBalance.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.UnclearedBalance.Width = 90
        '
        'UnclearedTrackingBindingSource
        '
        Me.UnclearedTrackingBindingSource.DataMember = "TransactionsTBL"
        Me.UnclearedTrackingBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TrackingUnclearedTotals
        '
        Me.TrackingUnclearedTotals.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.TrackingUnclearedTotals.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TrackingUnclearedTotals.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TrackingUnclearedTotals.ForeColor = System.Drawing.Color.Black
        Me.TrackingUnclearedTotals.Location = New System.Drawing.Point(0, 144)
        Me.TrackingUnclearedTotals.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackingUnclearedTotals.Name = "TrackingUnclearedTotals"
        Me.TrackingUnclearedTotals.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TrackingUnclearedTotals.Size = New System.Drawing.Size(927, 42)
        Me.TrackingUnclearedTotals.TabIndex = 1
        Me.TrackingUnclearedTotals.Text = "In Qty: 0.000    Out Qty: 0.000    Net Qty: 0.000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In Value: 0.000    Out Value: 0.000    Balance: 0.000"
        Me.TrackingUnclearedTotals.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackingUnclearedTitle
        '
        Me.TrackingUnclearedTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.TrackingUnclearedTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.TrackingUnclearedTitle.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TrackingUnclearedTitle.ForeColor = System.Drawing.Color.Black
        Me.TrackingUnclearedTitle.Location = New System.Drawing.Point(0, 0)
        Me.TrackingUnclearedTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackingUnclearedTitle.Name = "TrackingUnclearedTitle"
        Me.TrackingUnclearedTitle.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.TrackingUnclearedTitle.Size = New System.Drawing.Size(927, 24)
        Me.TrackingUnclearedTitle.TabIndex = 2
        Me.TrackingUnclearedTitle.Text = "Uncleared delivery / receipt notes"
        Me.TrackingUnclearedTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviewExportMenu
        '
        Me.PreviewExportMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreviewExportPdf, Me.PreviewExportExcel, Me.PreviewExportWord, Me.PreviewMenuSeparator, Me.PreviewMenuPrint, Me.PreviewMenuPageSetup})
        Me.PreviewExportMenu.Name = "PreviewExportMenu"
        Me.PreviewExportMenu.Size = New System.Drawing.Size(149, 120)
        '
        'PreviewExportPdf
        '
        Me.PreviewExportPdf.Name = "PreviewExportPdf"
        Me.PreviewExportPdf.Size = New System.Drawing.Size(148, 22)
        Me.PreviewExportPdf.Tag = "PDF"
        Me.PreviewExportPdf.Text = "Export PDF..."
        '
        'PreviewExportExcel
        '
        Me.PreviewExportExcel.Name = "PreviewExportExcel"
        Me.PreviewExportExcel.Size = New System.Drawing.Size(148, 22)
        Me.PreviewExportExcel.Tag = "EXCELOPENXML"
        Me.PreviewExportExcel.Text = "Export Excel..."
        '
        'PreviewExportWord
        '
        Me.PreviewExportWord.Name = "PreviewExportWord"
        Me.PreviewExportWord.Size = New System.Drawing.Size(148, 22)
        Me.PreviewExportWord.Tag = "WORDOPENXML"
        Me.PreviewExportWord.Text = "Export Word..."
        '
        'PreviewMenuSeparator
        '
        Me.PreviewMenuSeparator.Name = "PreviewMenuSeparator"
        Me.PreviewMenuSeparator.Size = New System.Drawing.Size(145, 6)
        '
        'PreviewMenuPrint
        '
        Me.PreviewMenuPrint.Name = "PreviewMenuPrint"
        Me.PreviewMenuPrint.Size = New System.Drawing.Size(148, 22)
        Me.PreviewMenuPrint.Text = "Print..."
        '
        'PreviewMenuPageSetup
        '
        Me.PreviewMenuPageSetup.Name = "PreviewMenuPageSetup"
        Me.PreviewMenuPageSetup.Size = New System.Drawing.Size(148, 22)
        Me.PreviewMenuPageSetup.Text = "Page setup..."
        '
        'CategoryHeadTableAdapter
        '
        Me.CategoryHeadTableAdapter.ClearBeforeFill = True
        '
        'ManufacturerTblTableAdapter
        '
        Me.ManufacturerTblTableAdapter.ClearBeforeFill = True
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        '
        'FillByMItemCodeToolStrip
        '
        Me.FillByMItemCodeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MItemCodeToolStripLabel, Me.MItemCodeToolStripTextBox, Me.FillByMItemCodeToolStripButton})
        Me.FillByMItemCodeToolStrip.Location = New System.Drawing.Point(283, 57)
        Me.FillByMItemCodeToolStrip.Name = "FillByMItemCodeToolStrip"
        Me.FillByMItemCodeToolStrip.Size = New System.Drawing.Size(941, 25)
        Me.FillByMItemCodeToolStrip.TabIndex = 455
        Me.FillByMItemCodeToolStrip.Text = "FillByMItemCodeToolStrip"
        Me.FillByMItemCodeToolStrip.Visible = False
        '
        'MItemCodeToolStripLabel
        '
        Me.MItemCodeToolStripLabel.Name = "MItemCodeToolStripLabel"
        Me.MItemCodeToolStripLabel.Size = New System.Drawing.Size(73, 22)
        Me.MItemCodeToolStripLabel.Text = "MItemCode:"
        '
        'MItemCodeToolStripTextBox
        '
        Me.MItemCodeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MItemCodeToolStripTextBox.Name = "MItemCodeToolStripTextBox"
        Me.MItemCodeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMItemCodeToolStripButton
        '
        Me.FillByMItemCodeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMItemCodeToolStripButton.Name = "FillByMItemCodeToolStripButton"
        Me.FillByMItemCodeToolStripButton.Size = New System.Drawing.Size(102, 22)
        Me.FillByMItemCodeToolStripButton.Text = "FillByMItemCode"
        '
        'InventoryValueReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1224, 586)
        Me.Controls.Add(Me.FillByMItemCodeToolStrip)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ItemHeadTblBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "InventoryValueReport"
        Me.Text = "InventoryValueReport"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemHeadTblBindingNavigator.ResumeLayout(False)
        Me.ItemHeadTblBindingNavigator.PerformLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.ComLogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ManufacturerTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.PreviewExportBottomPanel.ResumeLayout(False)
        Me.PreviewExportTopPanel.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TrackingLayout.ResumeLayout(False)
        Me.TrackingLegendPanel.ResumeLayout(False)
        Me.TrackingLegendPanel.PerformLayout()
        Me.TrackingSplitContainer.Panel1.ResumeLayout(False)
        Me.TrackingSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.TrackingSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrackingSplitContainer.ResumeLayout(False)
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnclearedTransactionsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnclearedTrackingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PreviewExportMenu.ResumeLayout(False)
        Me.FillByMItemCodeToolStrip.ResumeLayout(False)
        Me.FillByMItemCodeToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
