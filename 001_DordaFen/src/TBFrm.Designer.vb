<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TBFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerHeadTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.LedgerHeadTblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DRBtn = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.EndDate = New System.Windows.Forms.DateTimePicker()
        Me.StartDate = New System.Windows.Forms.DateTimePicker()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.AllCheck = New System.Windows.Forms.CheckBox()
        Me.BranchCombo = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CrBTN = New System.Windows.Forms.Button()
        Me.BalBtn = New System.Windows.Forms.Button()
        Me.OKBtn = New System.Windows.Forms.Button()
        Me.ShowBttnn = New System.Windows.Forms.Button()
        Me.AccTBtblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.AccTBtblTableAdapter()
        Me.AccTBtblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccTBtblDataGridView = New System.Windows.Forms.DataGridView()
        Me.AccountGroupHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.AccountGroupHeadTableAdapter()
        Me.AccountGroupHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountGroupHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TotalAsset = New System.Windows.Forms.Button()
        Me.AssetCalc = New System.Windows.Forms.Button()
        Me.tempanswer = New System.Windows.Forms.TextBox()
        Me.openingCalc = New System.Windows.Forms.Button()
        Me.OpeningTotal = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.liabiliticalc = New System.Windows.Forms.Button()
        Me.totalliabilities = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.capitalcalc = New System.Windows.Forms.Button()
        Me.capitaltotal = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.directexpcalc = New System.Windows.Forms.Button()
        Me.Direxptotal = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.IndirectExpCalc = New System.Windows.Forms.Button()
        Me.IndirectExpTotal = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.DirIncCalc = New System.Windows.Forms.Button()
        Me.DirincTotal = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.IndirectIncCalc = New System.Windows.Forms.Button()
        Me.IndirectIncTotal = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.totalbtn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.pvrptgenat = New System.Windows.Forms.Label()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.pvdatebetween = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.pvtittle = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.pttempsettlink = New System.Windows.Forms.LinkLabel()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.pvtemplagridbtn = New System.Windows.Forms.Button()
        Me.pvtemplatepreviewbtn = New System.Windows.Forms.Button()
        Me.pvtemplatescmb = New System.Windows.Forms.ComboBox()
        Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportTittleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
        Me.ReportTittleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.CompanyTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReDesignTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadTemplatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenTemplateFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.reportgeneratedtime = New System.Windows.Forms.DateTimePicker()
        Me.generatedatpicker = New System.Windows.Forms.DateTimePicker()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedLedgerType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedStatementBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerUnder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalDebit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalCredit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedAct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreviousPeriodDR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreviousPeriodCR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreviousPeriodTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.veryolddate = New System.Windows.Forms.DateTimePicker()
        Me.openingdate = New System.Windows.Forms.DateTimePicker()
        Me.totalassetpreviousbal = New System.Windows.Forms.Button()
        Me.Tempanswer2 = New System.Windows.Forms.TextBox()
        Me.liabilitiestot2 = New System.Windows.Forms.Button()
        Me.totalcapital2 = New System.Windows.Forms.Button()
        Me.DefInOpeningBalance = New System.Windows.Forms.TextBox()
        Me.defopbtn = New System.Windows.Forms.Button()
        Me.CarryChk = New System.Windows.Forms.CheckBox()
        Me.diffbaltxt = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.ItemHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.ItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemBarcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemAvailableQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCategory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemManufacturer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemRack = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemStockValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemReOrderLevel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReOrderCalc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockOUT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemTAXClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemMode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.openingout = New System.Windows.Forms.Button()
        Me.openingin = New System.Windows.Forms.Button()
        Me.openingstkbtn = New System.Windows.Forms.Button()
        Me.OldDate = New System.Windows.Forms.DateTimePicker()
        Me.OpeningstkLastDate = New System.Windows.Forms.DateTimePicker()
        Me.OpeningStk = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.PhysicalInventoryRegisterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PhysicalInventoryRegisterTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.PhysicalInventoryRegisterTableAdapter()
        Me.OpeningStockAmountTextBox = New System.Windows.Forms.TextBox()
        Me.OpeningStock = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.TBId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedGroup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreviousPeriod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentPeriod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccLedgerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.openingprevious = New System.Windows.Forms.Button()
        Me.LedgerHeadTblBindingNavigator.SuspendLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccTBtblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountGroupHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.ReportTittleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccTBtblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountGroupHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhysicalInventoryRegisterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'AccTBtblBindingSource
        '
        Me.AccTBtblBindingSource.DataMember = "AccTBtbl"
        Me.AccTBtblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'AccountGroupHeadBindingSource
        '
        Me.AccountGroupHeadBindingSource.DataMember = "AccountGroupHead"
        Me.AccountGroupHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ReportTittleBindingSource
        '
        Me.ReportTittleBindingSource.DataMember = "ReportTittle"
        Me.ReportTittleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CompanyTBLBindingSource
        '
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'PhysicalInventoryRegisterBindingSource
        '
        Me.PhysicalInventoryRegisterBindingSource.DataMember = "PhysicalInventoryRegister"
        Me.PhysicalInventoryRegisterBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'AccTBtblTableAdapter
        '
        Me.AccTBtblTableAdapter.ClearBeforeFill = True
        '
        'AccountGroupHeadTableAdapter
        '
        Me.AccountGroupHeadTableAdapter.ClearBeforeFill = True
        '
        'ReportTittleTableAdapter
        '
        Me.ReportTittleTableAdapter.ClearBeforeFill = True
        '
        'CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        '
        'ItemHeadTblTableAdapter
        '
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
        '
        'PhysicalInventoryRegisterTableAdapter
        '
        Me.PhysicalInventoryRegisterTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.AccTBtblTableAdapter = Me.AccTBtblTableAdapter
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Me.AccountGroupHeadTableAdapter
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Me.BranchHeadTblTableAdapter
        Me.TableAdapterManager.CompanyTBLTableAdapter = Me.CompanyTBLTableAdapter
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Me.ItemHeadTblTableAdapter
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Me.LedgerHeadTblTableAdapter
        Me.TableAdapterManager.PhysicalInventoryRegisterTableAdapter = Me.PhysicalInventoryRegisterTableAdapter
        Me.TableAdapterManager.ReportTittleTableAdapter = Me.ReportTittleTableAdapter
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'LedgerHeadTblBindingNavigator
        '
        Me.LedgerHeadTblBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LedgerHeadTblBindingNavigator.BindingSource = Me.LedgerHeadTblBindingSource
        Me.LedgerHeadTblBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LedgerHeadTblBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LedgerHeadTblBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.LedgerHeadTblBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerHeadTblBindingNavigatorSaveItem})
        Me.LedgerHeadTblBindingNavigator.Location = New System.Drawing.Point(6, 16)
        Me.LedgerHeadTblBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LedgerHeadTblBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LedgerHeadTblBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LedgerHeadTblBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LedgerHeadTblBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LedgerHeadTblBindingNavigator.Name = "LedgerHeadTblBindingNavigator"
        Me.LedgerHeadTblBindingNavigator.Size = New System.Drawing.Size(300, 25)
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'LedgerHeadTblBindingNavigatorSaveItem
        '
        Me.LedgerHeadTblBindingNavigatorSaveItem.Name = "LedgerHeadTblBindingNavigatorSaveItem"
        Me.LedgerHeadTblBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReDesignTemplateToolStripMenuItem, Me.DeleteTemplateToolStripMenuItem, Me.RefreshTemplateToolStripMenuItem, Me.DownloadTemplatesToolStripMenuItem, Me.OpenTemplateFolderToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'ReDesignTemplateToolStripMenuItem
        '
        Me.ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem"
        Me.ReDesignTemplateToolStripMenuItem.Text = "Re Design Template"
        '
        'DeleteTemplateToolStripMenuItem
        '
        Me.DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem"
        Me.DeleteTemplateToolStripMenuItem.Text = "Delete Template"
        '
        'RefreshTemplateToolStripMenuItem
        '
        Me.RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem"
        Me.RefreshTemplateToolStripMenuItem.Text = "Refresh Template"
        '
        'DownloadTemplatesToolStripMenuItem
        '
        Me.DownloadTemplatesToolStripMenuItem.Name = "DownloadTemplatesToolStripMenuItem"
        Me.DownloadTemplatesToolStripMenuItem.Text = "Download Templates"
        '
        'OpenTemplateFolderToolStripMenuItem
        '
        Me.OpenTemplateFolderToolStripMenuItem.Name = "OpenTemplateFolderToolStripMenuItem"
        Me.OpenTemplateFolderToolStripMenuItem.Text = "Open Template Folder"
        '
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.LedLedgerType, Me.LedStatementBalance, Me.LedgerUnder, Me.TotalDebit, Me.TotalCredit, Me.LedAct, Me.DataGridViewTextBoxColumn2, Me.PreviousPeriodDR, Me.PreviousPeriodCR, Me.PreviousPeriodTotal})
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(6, 50)
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn12.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'LedLedgerType
        '
        Me.LedLedgerType.DataPropertyName = "LedLedgerType"
        Me.LedLedgerType.HeaderText = "LedLedgerType"
        Me.LedLedgerType.Name = "LedLedgerType"
        '
        'LedStatementBalance
        '
        Me.LedStatementBalance.DataPropertyName = "LedStatementBalance"
        Me.LedStatementBalance.HeaderText = "LedStatementBalance"
        Me.LedStatementBalance.Name = "LedStatementBalance"
        '
        'LedgerUnder
        '
        Me.LedgerUnder.DataPropertyName = "LedgerUnder"
        Me.LedgerUnder.HeaderText = "LedgerUnder"
        Me.LedgerUnder.Name = "LedgerUnder"
        '
        'TotalDebit
        '
        Me.TotalDebit.DataPropertyName = "TotalDebit"
        Me.TotalDebit.HeaderText = "TotalDebit"
        Me.TotalDebit.Name = "TotalDebit"
        '
        'TotalCredit
        '
        Me.TotalCredit.DataPropertyName = "TotalCredit"
        Me.TotalCredit.HeaderText = "TotalCredit"
        Me.TotalCredit.Name = "TotalCredit"
        '
        'LedAct
        '
        Me.LedAct.DataPropertyName = "LedAct"
        Me.LedAct.HeaderText = "LedAct"
        Me.LedAct.Name = "LedAct"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "LedID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'PreviousPeriodDR
        '
        Me.PreviousPeriodDR.DataPropertyName = "PreviousPeriodDR"
        Me.PreviousPeriodDR.HeaderText = "PreviousPeriodDR"
        Me.PreviousPeriodDR.Name = "PreviousPeriodDR"
        '
        'PreviousPeriodCR
        '
        Me.PreviousPeriodCR.DataPropertyName = "PreviousPeriodCR"
        Me.PreviousPeriodCR.HeaderText = "PreviousPeriodCR"
        Me.PreviousPeriodCR.Name = "PreviousPeriodCR"
        '
        'PreviousPeriodTotal
        '
        Me.PreviousPeriodTotal.DataPropertyName = "PreviousPeriodTotal"
        Me.PreviousPeriodTotal.HeaderText = "PreviousPeriodTotal"
        Me.PreviousPeriodTotal.Name = "PreviousPeriodTotal"
        '
        'AccTBtblDataGridView
        '
        Me.AccTBtblDataGridView.AutoGenerateColumns = False
        Me.AccTBtblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AccTBtblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBId, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn13, Me.LedGroup, Me.PreviousPeriod, Me.CurrentPeriod, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.AccLedgerName})
        Me.AccTBtblDataGridView.AllowUserToAddRows = False
        Me.AccTBtblDataGridView.DataSource = Me.AccTBtblBindingSource
        Me.AccTBtblDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AccTBtblDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.AccTBtblDataGridView.Location = New System.Drawing.Point(0, 60)
        Me.AccTBtblDataGridView.Size = New System.Drawing.Size(1000, 540)
        Me.AccTBtblDataGridView.Name = "AccTBtblDataGridView"
        '
        'TBId
        '
        Me.TBId.DataPropertyName = "TBId"
        Me.TBId.HeaderText = "TBId"
        Me.TBId.Name = "TBId"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TBDate"
        Me.DataGridViewTextBoxColumn3.HeaderText = "TBDate"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "TBParticulars"
        Me.DataGridViewTextBoxColumn13.HeaderText = "TBParticulars"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'LedGroup
        '
        Me.LedGroup.DataPropertyName = "LedGroup"
        Me.LedGroup.HeaderText = "LedGroup"
        Me.LedGroup.Name = "LedGroup"
        '
        'PreviousPeriod
        '
        Me.PreviousPeriod.DataPropertyName = "PreviousPeriod"
        Me.PreviousPeriod.HeaderText = "PreviousPeriod"
        Me.PreviousPeriod.Name = "PreviousPeriod"
        '
        'CurrentPeriod
        '
        Me.CurrentPeriod.DataPropertyName = "CurrentPeriod"
        Me.CurrentPeriod.HeaderText = "CurrentPeriod"
        Me.CurrentPeriod.Name = "CurrentPeriod"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "TBDr"
        Me.DataGridViewTextBoxColumn14.HeaderText = "TBDr"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "TBCr"
        Me.DataGridViewTextBoxColumn15.HeaderText = "TBCr"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'AccLedgerName
        '
        Me.AccLedgerName.DataPropertyName = "AccLedgerName"
        Me.AccLedgerName.HeaderText = "AccLedgerName"
        Me.AccLedgerName.Name = "AccLedgerName"
        '
        'AccountGroupHeadDataGridView
        '
        Me.AccountGroupHeadDataGridView.AutoGenerateColumns = False
        Me.AccountGroupHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AccountGroupHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.AccountGroupHeadDataGridView.AllowUserToAddRows = False
        Me.AccountGroupHeadDataGridView.DataSource = Me.AccountGroupHeadBindingSource
        Me.AccountGroupHeadDataGridView.Location = New System.Drawing.Point(6, 70)
        Me.AccountGroupHeadDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.AccountGroupHeadDataGridView.Name = "AccountGroupHeadDataGridView"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "GroupName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "GroupName"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "GrupUnder"
        Me.DataGridViewTextBoxColumn6.HeaderText = "GrupUnder"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "GroupAct"
        Me.DataGridViewTextBoxColumn7.HeaderText = "GroupAct"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'ReportTittleDataGridView
        '
        Me.ReportTittleDataGridView.AutoGenerateColumns = False
        Me.ReportTittleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReportTittleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.ReportTittleDataGridView.DataSource = Me.ReportTittleBindingSource
        Me.ReportTittleDataGridView.Location = New System.Drawing.Point(6, 80)
        Me.ReportTittleDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.ReportTittleDataGridView.Name = "ReportTittleDataGridView"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "RptID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "RptID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "RptBranch"
        Me.DataGridViewTextBoxColumn4.HeaderText = "RptBranch"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "RptTittle"
        Me.DataGridViewTextBoxColumn8.HeaderText = "RptTittle"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "RptDateFrmAndTo"
        Me.DataGridViewTextBoxColumn9.HeaderText = "RptDateFrmAndTo"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ReportGeneratedAt"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ReportGeneratedAt"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "OpeningBalance"
        Me.DataGridViewTextBoxColumn11.HeaderText = "OpeningBalance"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'CompanyTBLDataGridView
        '
        Me.CompanyTBLDataGridView.AutoGenerateColumns = False
        Me.CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CompanyTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34})
        Me.CompanyTBLDataGridView.DataSource = Me.CompanyTBLBindingSource
        Me.CompanyTBLDataGridView.Location = New System.Drawing.Point(6, 90)
        Me.CompanyTBLDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.CompanyTBLDataGridView.Name = "CompanyTBLDataGridView"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ComID"
        Me.DataGridViewTextBoxColumn16.HeaderText = "ComID"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ComName"
        Me.DataGridViewTextBoxColumn17.HeaderText = "ComName"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ComTaxNo"
        Me.DataGridViewTextBoxColumn18.HeaderText = "ComTaxNo"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ComCountry"
        Me.DataGridViewTextBoxColumn19.HeaderText = "ComCountry"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ComState"
        Me.DataGridViewTextBoxColumn20.HeaderText = "ComState"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ComAddress"
        Me.DataGridViewTextBoxColumn21.HeaderText = "ComAddress"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "ComLogo"
        Me.DataGridViewImageColumn1.HeaderText = "ComLogo"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn22.HeaderText = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "ComMajorCur"
        Me.DataGridViewTextBoxColumn23.HeaderText = "ComMajorCur"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "ComMinorCur"
        Me.DataGridViewTextBoxColumn24.HeaderText = "ComMinorCur"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ComSymbol"
        Me.DataGridViewTextBoxColumn25.HeaderText = "ComSymbol"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn26.HeaderText = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn27.HeaderText = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn28.HeaderText = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "ComBranch"
        Me.DataGridViewTextBoxColumn29.HeaderText = "ComBranch"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "ComTaxType"
        Me.DataGridViewTextBoxColumn30.HeaderText = "ComTaxType"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "ComStockCalculationMode"
        Me.DataGridViewTextBoxColumn31.HeaderText = "ComStockCalculationMode"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "ComBatchWiseCosting"
        Me.DataGridViewTextBoxColumn32.HeaderText = "ComBatchWiseCosting"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "ComTransactionQRcode"
        Me.DataGridViewTextBoxColumn33.HeaderText = "ComTransactionQRcode"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "DutyAndTaxesPosting"
        Me.DataGridViewTextBoxColumn34.HeaderText = "DutyAndTaxesPosting"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'ItemHeadTblDataGridView
        '
        Me.ItemHeadTblDataGridView.AutoGenerateColumns = False
        Me.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemName, Me.ItemCode, Me.ItemBarcode, Me.ItemAvailableQty, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.ItemCategory, Me.ItemManufacturer, Me.ItemRack, Me.ItemStockValue, Me.ItemReOrderLevel, Me.ReOrderCalc, Me.StockIN, Me.StockOUT, Me.ItemTAXClass, Me.ItemMode})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(6, 100)
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(240, 150)
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        '
        'ItemName
        '
        Me.ItemName.DataPropertyName = "ItemName"
        Me.ItemName.HeaderText = "ItemName"
        Me.ItemName.Name = "ItemName"
        '
        'ItemCode
        '
        Me.ItemCode.DataPropertyName = "ItemCode"
        Me.ItemCode.HeaderText = "ItemCode"
        Me.ItemCode.Name = "ItemCode"
        '
        'ItemBarcode
        '
        Me.ItemBarcode.DataPropertyName = "ItemBarcode"
        Me.ItemBarcode.HeaderText = "ItemBarcode"
        Me.ItemBarcode.Name = "ItemBarcode"
        '
        'ItemAvailableQty
        '
        Me.ItemAvailableQty.DataPropertyName = "ItemAvailableQty"
        Me.ItemAvailableQty.HeaderText = "ItemAvailableQty"
        Me.ItemAvailableQty.Name = "ItemAvailableQty"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "ItemUnit"
        Me.DataGridViewTextBoxColumn35.HeaderText = "ItemUnit"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "ItemCostRate"
        Me.DataGridViewTextBoxColumn36.HeaderText = "ItemCostRate"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "ItemSaleRate"
        Me.DataGridViewTextBoxColumn37.HeaderText = "ItemSaleRate"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "ItemMRPRate"
        Me.DataGridViewTextBoxColumn38.HeaderText = "ItemMRPRate"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'ItemCategory
        '
        Me.ItemCategory.DataPropertyName = "ItemCategory"
        Me.ItemCategory.HeaderText = "ItemCategory"
        Me.ItemCategory.Name = "ItemCategory"
        '
        'ItemManufacturer
        '
        Me.ItemManufacturer.DataPropertyName = "ItemManufacturer"
        Me.ItemManufacturer.HeaderText = "ItemManufacturer"
        Me.ItemManufacturer.Name = "ItemManufacturer"
        '
        'ItemRack
        '
        Me.ItemRack.DataPropertyName = "ItemRack"
        Me.ItemRack.HeaderText = "ItemRack"
        Me.ItemRack.Name = "ItemRack"
        '
        'ItemStockValue
        '
        Me.ItemStockValue.DataPropertyName = "ItemStockValue"
        Me.ItemStockValue.HeaderText = "ItemStockValue"
        Me.ItemStockValue.Name = "ItemStockValue"
        '
        'ItemReOrderLevel
        '
        Me.ItemReOrderLevel.DataPropertyName = "ItemReOrderLevel"
        Me.ItemReOrderLevel.HeaderText = "ItemReOrderLevel"
        Me.ItemReOrderLevel.Name = "ItemReOrderLevel"
        '
        'ReOrderCalc
        '
        Me.ReOrderCalc.DataPropertyName = "ReOrderCalc"
        Me.ReOrderCalc.HeaderText = "ReOrderCalc"
        Me.ReOrderCalc.Name = "ReOrderCalc"
        '
        'StockIN
        '
        Me.StockIN.DataPropertyName = "StockIN"
        Me.StockIN.HeaderText = "StockIN"
        Me.StockIN.Name = "StockIN"
        '
        'StockOUT
        '
        Me.StockOUT.DataPropertyName = "StockOUT"
        Me.StockOUT.HeaderText = "StockOUT"
        Me.StockOUT.Name = "StockOUT"
        '
        'ItemTAXClass
        '
        Me.ItemTAXClass.DataPropertyName = "ItemTAXClass"
        Me.ItemTAXClass.HeaderText = "ItemTAXClass"
        Me.ItemTAXClass.Name = "ItemTAXClass"
        '
        'ItemMode
        '
        Me.ItemMode.DataPropertyName = "ItemMode"
        Me.ItemMode.HeaderText = "ItemMode"
        Me.ItemMode.Name = "ItemMode"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CloseBtn)
        Me.Panel1.Controls.Add(Me.ShowBttnn)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.CarryChk)
        Me.Panel1.Controls.Add(Me.AllCheck)
        Me.Panel1.Controls.Add(Me.BranchCombo)
        Me.Panel1.Controls.Add(Me.EndDate)
        Me.Panel1.Controls.Add(Me.StartDate)
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 60)
        '
        'StartDate
        '
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.StartDate.Location = New System.Drawing.Point(12, 18)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(110, 20)
        Me.StartDate.TabIndex = 0
        '
        'EndDate
        '
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.EndDate.Location = New System.Drawing.Point(128, 18)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(110, 20)
        Me.EndDate.TabIndex = 1
        '
        'BranchCombo
        '
        Me.BranchCombo.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCombo.DisplayMember = "BranchName"
        Me.BranchCombo.FormattingEnabled = True
        Me.BranchCombo.Location = New System.Drawing.Point(244, 18)
        Me.BranchCombo.Name = "BranchCombo"
        Me.BranchCombo.Size = New System.Drawing.Size(160, 21)
        Me.BranchCombo.TabIndex = 2
        '
        'AllCheck
        '
        Me.AllCheck.AutoSize = True
        Me.AllCheck.Location = New System.Drawing.Point(410, 20)
        Me.AllCheck.Name = "AllCheck"
        Me.AllCheck.Size = New System.Drawing.Size(95, 17)
        Me.AllCheck.TabIndex = 3
        Me.AllCheck.Text = "All Branches"
        Me.AllCheck.UseVisualStyleBackColor = True
        '
        'CarryChk
        '
        Me.CarryChk.AutoSize = True
        Me.CarryChk.Location = New System.Drawing.Point(510, 20)
        Me.CarryChk.Name = "CarryChk"
        Me.CarryChk.Size = New System.Drawing.Size(150, 17)
        Me.CarryChk.TabIndex = 4
        Me.CarryChk.Text = "Carry Previous Balance"
        Me.CarryChk.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(665, 20)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(140, 17)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.Text = "Show Empty Groups"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ShowBttnn
        '
        Me.ShowBttnn.Location = New System.Drawing.Point(815, 14)
        Me.ShowBttnn.Name = "ShowBttnn"
        Me.ShowBttnn.Size = New System.Drawing.Size(80, 30)
        Me.ShowBttnn.TabIndex = 6
        Me.ShowBttnn.Text = "Show"
        Me.ShowBttnn.UseVisualStyleBackColor = True
        '
        'CloseBtn
        '
        Me.CloseBtn.Location = New System.Drawing.Point(900, 14)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(80, 30)
        Me.CloseBtn.TabIndex = 7
        Me.CloseBtn.Text = "Close"
        Me.CloseBtn.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LedgerHeadTblBindingNavigator)
        Me.GroupBox1.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.GroupBox1.Controls.Add(Me.DRBtn)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.CrBTN)
        Me.GroupBox1.Controls.Add(Me.BalBtn)
        Me.GroupBox1.Controls.Add(Me.OKBtn)
        Me.GroupBox1.Controls.Add(Me.AccountGroupHeadDataGridView)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.TotalAsset)
        Me.GroupBox1.Controls.Add(Me.AssetCalc)
        Me.GroupBox1.Controls.Add(Me.tempanswer)
        Me.GroupBox1.Controls.Add(Me.openingCalc)
        Me.GroupBox1.Controls.Add(Me.OpeningTotal)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.liabiliticalc)
        Me.GroupBox1.Controls.Add(Me.totalliabilities)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.capitalcalc)
        Me.GroupBox1.Controls.Add(Me.capitaltotal)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.directexpcalc)
        Me.GroupBox1.Controls.Add(Me.Direxptotal)
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.IndirectExpCalc)
        Me.GroupBox1.Controls.Add(Me.IndirectExpTotal)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.DirIncCalc)
        Me.GroupBox1.Controls.Add(Me.DirincTotal)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.IndirectIncCalc)
        Me.GroupBox1.Controls.Add(Me.IndirectIncTotal)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.totalbtn)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.Panel11)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Panel10)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.pvrptgenat)
        Me.GroupBox1.Controls.Add(Me.pvdatebetween)
        Me.GroupBox1.Controls.Add(Me.Panel9)
        Me.GroupBox1.Controls.Add(Me.pvtittle)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Panel6)
        Me.GroupBox1.Controls.Add(Me.pttempsettlink)
        Me.GroupBox1.Controls.Add(Me.Button53)
        Me.GroupBox1.Controls.Add(Me.pvtemplagridbtn)
        Me.GroupBox1.Controls.Add(Me.pvtemplatepreviewbtn)
        Me.GroupBox1.Controls.Add(Me.pvtemplatescmb)
        Me.GroupBox1.Controls.Add(Me.ReportTittleDataGridView)
        Me.GroupBox1.Controls.Add(Me.CompanyTBLDataGridView)
        Me.GroupBox1.Controls.Add(Me.ReportViewer1)
        Me.GroupBox1.Controls.Add(Me.Panel7)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.reportgeneratedtime)
        Me.GroupBox1.Controls.Add(Me.generatedatpicker)
        Me.GroupBox1.Controls.Add(Me.veryolddate)
        Me.GroupBox1.Controls.Add(Me.openingdate)
        Me.GroupBox1.Controls.Add(Me.totalassetpreviousbal)
        Me.GroupBox1.Controls.Add(Me.Tempanswer2)
        Me.GroupBox1.Controls.Add(Me.liabilitiestot2)
        Me.GroupBox1.Controls.Add(Me.totalcapital2)
        Me.GroupBox1.Controls.Add(Me.DefInOpeningBalance)
        Me.GroupBox1.Controls.Add(Me.defopbtn)
        Me.GroupBox1.Controls.Add(Me.diffbaltxt)
        Me.GroupBox1.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.GroupBox1.Controls.Add(Me.openingout)
        Me.GroupBox1.Controls.Add(Me.openingin)
        Me.GroupBox1.Controls.Add(Me.openingstkbtn)
        Me.GroupBox1.Controls.Add(Me.OldDate)
        Me.GroupBox1.Controls.Add(Me.OpeningstkLastDate)
        Me.GroupBox1.Controls.Add(Me.OpeningStk)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.OpeningStockAmountTextBox)
        Me.GroupBox1.Controls.Add(Me.OpeningStock)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.openingprevious)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(600, 400)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        Me.GroupBox1.Visible = False
        '
        'DRBtn
        '
        Me.DRBtn.Location = New System.Drawing.Point(470, 20)
        Me.DRBtn.Name = "DRBtn"
        Me.DRBtn.Size = New System.Drawing.Size(100, 20)
        Me.DRBtn.Text = "DRBtn"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(250, 42)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 20)
        Me.Button8.Text = "Button8"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(360, 42)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(100, 20)
        Me.Button9.Text = "Button9"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(470, 42)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 20)
        Me.Button2.Text = "Button2"
        '
        'CrBTN
        '
        Me.CrBTN.Location = New System.Drawing.Point(250, 64)
        Me.CrBTN.Name = "CrBTN"
        Me.CrBTN.Size = New System.Drawing.Size(100, 20)
        Me.CrBTN.Text = "CrBTN"
        '
        'BalBtn
        '
        Me.BalBtn.Location = New System.Drawing.Point(360, 64)
        Me.BalBtn.Name = "BalBtn"
        Me.BalBtn.Size = New System.Drawing.Size(100, 20)
        Me.BalBtn.Text = "BalBtn"
        '
        'OKBtn
        '
        Me.OKBtn.Location = New System.Drawing.Point(470, 64)
        Me.OKBtn.Name = "OKBtn"
        Me.OKBtn.Size = New System.Drawing.Size(100, 20)
        Me.OKBtn.Text = "OKBtn"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(360, 86)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 20)
        Me.Button3.Text = "Button3"
        '
        'TotalAsset
        '
        Me.TotalAsset.Location = New System.Drawing.Point(470, 86)
        Me.TotalAsset.Name = "TotalAsset"
        Me.TotalAsset.Size = New System.Drawing.Size(100, 20)
        Me.TotalAsset.Text = "TotalAsset"
        '
        'AssetCalc
        '
        Me.AssetCalc.Location = New System.Drawing.Point(250, 108)
        Me.AssetCalc.Name = "AssetCalc"
        Me.AssetCalc.Size = New System.Drawing.Size(100, 20)
        Me.AssetCalc.Text = "AssetCalc"
        '
        'tempanswer
        '
        Me.tempanswer.Location = New System.Drawing.Point(360, 108)
        Me.tempanswer.Name = "tempanswer"
        Me.tempanswer.Size = New System.Drawing.Size(100, 20)
        '
        'openingCalc
        '
        Me.openingCalc.Location = New System.Drawing.Point(470, 108)
        Me.openingCalc.Name = "openingCalc"
        Me.openingCalc.Size = New System.Drawing.Size(100, 20)
        Me.openingCalc.Text = "openingCalc"
        '
        'OpeningTotal
        '
        Me.OpeningTotal.Location = New System.Drawing.Point(250, 130)
        Me.OpeningTotal.Name = "OpeningTotal"
        Me.OpeningTotal.Size = New System.Drawing.Size(100, 20)
        Me.OpeningTotal.Text = "OpeningTotal"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(360, 130)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 20)
        Me.Button6.Text = "Button6"
        '
        'liabiliticalc
        '
        Me.liabiliticalc.Location = New System.Drawing.Point(470, 130)
        Me.liabiliticalc.Name = "liabiliticalc"
        Me.liabiliticalc.Size = New System.Drawing.Size(100, 20)
        Me.liabiliticalc.Text = "liabiliticalc"
        '
        'totalliabilities
        '
        Me.totalliabilities.Location = New System.Drawing.Point(250, 152)
        Me.totalliabilities.Name = "totalliabilities"
        Me.totalliabilities.Size = New System.Drawing.Size(100, 20)
        Me.totalliabilities.Text = "totalliabilities"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(360, 152)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 20)
        Me.Button7.Text = "Button7"
        '
        'capitalcalc
        '
        Me.capitalcalc.Location = New System.Drawing.Point(470, 152)
        Me.capitalcalc.Name = "capitalcalc"
        Me.capitalcalc.Size = New System.Drawing.Size(100, 20)
        Me.capitalcalc.Text = "capitalcalc"
        '
        'capitaltotal
        '
        Me.capitaltotal.Location = New System.Drawing.Point(250, 174)
        Me.capitaltotal.Name = "capitaltotal"
        Me.capitaltotal.Size = New System.Drawing.Size(100, 20)
        Me.capitaltotal.Text = "capitaltotal"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(360, 174)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(100, 20)
        Me.Button10.Text = "Button10"
        '
        'directexpcalc
        '
        Me.directexpcalc.Location = New System.Drawing.Point(470, 174)
        Me.directexpcalc.Name = "directexpcalc"
        Me.directexpcalc.Size = New System.Drawing.Size(100, 20)
        Me.directexpcalc.Text = "directexpcalc"
        '
        'Direxptotal
        '
        Me.Direxptotal.Location = New System.Drawing.Point(250, 196)
        Me.Direxptotal.Name = "Direxptotal"
        Me.Direxptotal.Size = New System.Drawing.Size(100, 20)
        Me.Direxptotal.Text = "Direxptotal"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(360, 196)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(100, 20)
        Me.Button11.Text = "Button11"
        '
        'IndirectExpCalc
        '
        Me.IndirectExpCalc.Location = New System.Drawing.Point(470, 196)
        Me.IndirectExpCalc.Name = "IndirectExpCalc"
        Me.IndirectExpCalc.Size = New System.Drawing.Size(100, 20)
        Me.IndirectExpCalc.Text = "IndirectExpCalc"
        '
        'IndirectExpTotal
        '
        Me.IndirectExpTotal.Location = New System.Drawing.Point(250, 218)
        Me.IndirectExpTotal.Name = "IndirectExpTotal"
        Me.IndirectExpTotal.Size = New System.Drawing.Size(100, 20)
        Me.IndirectExpTotal.Text = "IndirectExpTotal"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(360, 218)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(100, 20)
        Me.Button12.Text = "Button12"
        '
        'DirIncCalc
        '
        Me.DirIncCalc.Location = New System.Drawing.Point(470, 218)
        Me.DirIncCalc.Name = "DirIncCalc"
        Me.DirIncCalc.Size = New System.Drawing.Size(100, 20)
        Me.DirIncCalc.Text = "DirIncCalc"
        '
        'DirincTotal
        '
        Me.DirincTotal.Location = New System.Drawing.Point(250, 240)
        Me.DirincTotal.Name = "DirincTotal"
        Me.DirincTotal.Size = New System.Drawing.Size(100, 20)
        Me.DirincTotal.Text = "DirincTotal"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(360, 240)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(100, 20)
        Me.Button13.Text = "Button13"
        '
        'IndirectIncCalc
        '
        Me.IndirectIncCalc.Location = New System.Drawing.Point(470, 240)
        Me.IndirectIncCalc.Name = "IndirectIncCalc"
        Me.IndirectIncCalc.Size = New System.Drawing.Size(100, 20)
        Me.IndirectIncCalc.Text = "IndirectIncCalc"
        '
        'IndirectIncTotal
        '
        Me.IndirectIncTotal.Location = New System.Drawing.Point(250, 262)
        Me.IndirectIncTotal.Name = "IndirectIncTotal"
        Me.IndirectIncTotal.Size = New System.Drawing.Size(100, 20)
        Me.IndirectIncTotal.Text = "IndirectIncTotal"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(360, 262)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(100, 20)
        Me.Button14.Text = "Button14"
        '
        'totalbtn
        '
        Me.totalbtn.Location = New System.Drawing.Point(470, 262)
        Me.totalbtn.Name = "totalbtn"
        Me.totalbtn.Size = New System.Drawing.Size(100, 20)
        Me.totalbtn.Text = "totalbtn"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(250, 284)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(100, 20)
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(360, 284)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(100, 20)
        '
        'Panel11
        '
        Me.Panel11.Location = New System.Drawing.Point(470, 284)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(100, 20)
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(250, 306)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(100, 20)
        '
        'Panel10
        '
        Me.Panel10.Location = New System.Drawing.Point(360, 306)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(100, 20)
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(470, 306)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 20)
        Me.Button5.Text = "Button5"
        '
        'pvrptgenat
        '
        Me.pvrptgenat.Location = New System.Drawing.Point(250, 328)
        Me.pvrptgenat.Name = "pvrptgenat"
        Me.pvrptgenat.Size = New System.Drawing.Size(100, 20)
        Me.pvrptgenat.Text = "pvrptgenat"
        '
        'pvdatebetween
        '
        Me.pvdatebetween.Location = New System.Drawing.Point(360, 328)
        Me.pvdatebetween.Name = "pvdatebetween"
        Me.pvdatebetween.Size = New System.Drawing.Size(100, 20)
        Me.pvdatebetween.Text = "pvdatebetween"
        '
        'Panel9
        '
        Me.Panel9.Location = New System.Drawing.Point(470, 328)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(100, 20)
        '
        'pvtittle
        '
        Me.pvtittle.Location = New System.Drawing.Point(250, 350)
        Me.pvtittle.Name = "pvtittle"
        Me.pvtittle.Size = New System.Drawing.Size(100, 20)
        Me.pvtittle.Text = "pvtittle"
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(360, 350)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(100, 20)
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(470, 350)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(100, 20)
        '
        'pttempsettlink
        '
        Me.pttempsettlink.Location = New System.Drawing.Point(250, 372)
        Me.pttempsettlink.Name = "pttempsettlink"
        Me.pttempsettlink.Size = New System.Drawing.Size(100, 20)
        Me.pttempsettlink.Text = "pttempsettlink"
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(360, 372)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(100, 20)
        Me.Button53.Text = "Button53"
        '
        'pvtemplagridbtn
        '
        Me.pvtemplagridbtn.Location = New System.Drawing.Point(470, 372)
        Me.pvtemplagridbtn.Name = "pvtemplagridbtn"
        Me.pvtemplagridbtn.Size = New System.Drawing.Size(100, 20)
        Me.pvtemplagridbtn.Text = "pvtemplagridbtn"
        '
        'pvtemplatepreviewbtn
        '
        Me.pvtemplatepreviewbtn.Location = New System.Drawing.Point(250, 394)
        Me.pvtemplatepreviewbtn.Name = "pvtemplatepreviewbtn"
        Me.pvtemplatepreviewbtn.Size = New System.Drawing.Size(100, 20)
        Me.pvtemplatepreviewbtn.Text = "pvtemplatepreviewbtn"
        '
        'pvtemplatescmb
        '
        Me.pvtemplatescmb.Location = New System.Drawing.Point(360, 394)
        Me.pvtemplatescmb.Name = "pvtemplatescmb"
        Me.pvtemplatescmb.Size = New System.Drawing.Size(100, 20)
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Location = New System.Drawing.Point(360, 416)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(100, 20)
        '
        'Panel7
        '
        Me.Panel7.Location = New System.Drawing.Point(470, 416)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(100, 20)
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(250, 438)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 20)
        '
        'reportgeneratedtime
        '
        Me.reportgeneratedtime.Location = New System.Drawing.Point(360, 438)
        Me.reportgeneratedtime.Name = "reportgeneratedtime"
        Me.reportgeneratedtime.Size = New System.Drawing.Size(100, 20)
        '
        'generatedatpicker
        '
        Me.generatedatpicker.Location = New System.Drawing.Point(470, 438)
        Me.generatedatpicker.Name = "generatedatpicker"
        Me.generatedatpicker.Size = New System.Drawing.Size(100, 20)
        '
        'veryolddate
        '
        Me.veryolddate.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.veryolddate.Location = New System.Drawing.Point(250, 460)
        Me.veryolddate.Name = "veryolddate"
        Me.veryolddate.Size = New System.Drawing.Size(100, 20)
        '
        'openingdate
        '
        Me.openingdate.Location = New System.Drawing.Point(360, 460)
        Me.openingdate.Name = "openingdate"
        Me.openingdate.Size = New System.Drawing.Size(100, 20)
        '
        'totalassetpreviousbal
        '
        Me.totalassetpreviousbal.Location = New System.Drawing.Point(470, 460)
        Me.totalassetpreviousbal.Name = "totalassetpreviousbal"
        Me.totalassetpreviousbal.Size = New System.Drawing.Size(100, 20)
        Me.totalassetpreviousbal.Text = "totalassetpreviousbal"
        '
        'Tempanswer2
        '
        Me.Tempanswer2.Location = New System.Drawing.Point(250, 482)
        Me.Tempanswer2.Name = "Tempanswer2"
        Me.Tempanswer2.Size = New System.Drawing.Size(100, 20)
        '
        'liabilitiestot2
        '
        Me.liabilitiestot2.Location = New System.Drawing.Point(360, 482)
        Me.liabilitiestot2.Name = "liabilitiestot2"
        Me.liabilitiestot2.Size = New System.Drawing.Size(100, 20)
        Me.liabilitiestot2.Text = "liabilitiestot2"
        '
        'totalcapital2
        '
        Me.totalcapital2.Location = New System.Drawing.Point(470, 482)
        Me.totalcapital2.Name = "totalcapital2"
        Me.totalcapital2.Size = New System.Drawing.Size(100, 20)
        Me.totalcapital2.Text = "totalcapital2"
        '
        'DefInOpeningBalance
        '
        Me.DefInOpeningBalance.Location = New System.Drawing.Point(250, 504)
        Me.DefInOpeningBalance.Name = "DefInOpeningBalance"
        Me.DefInOpeningBalance.Size = New System.Drawing.Size(100, 20)
        '
        'defopbtn
        '
        Me.defopbtn.Location = New System.Drawing.Point(360, 504)
        Me.defopbtn.Name = "defopbtn"
        Me.defopbtn.Size = New System.Drawing.Size(100, 20)
        Me.defopbtn.Text = "defopbtn"
        '
        'diffbaltxt
        '
        Me.diffbaltxt.Location = New System.Drawing.Point(470, 504)
        Me.diffbaltxt.Name = "diffbaltxt"
        Me.diffbaltxt.Size = New System.Drawing.Size(100, 20)
        '
        'openingout
        '
        Me.openingout.Location = New System.Drawing.Point(360, 526)
        Me.openingout.Name = "openingout"
        Me.openingout.Size = New System.Drawing.Size(100, 20)
        Me.openingout.Text = "openingout"
        '
        'openingin
        '
        Me.openingin.Location = New System.Drawing.Point(470, 526)
        Me.openingin.Name = "openingin"
        Me.openingin.Size = New System.Drawing.Size(100, 20)
        Me.openingin.Text = "openingin"
        '
        'openingstkbtn
        '
        Me.openingstkbtn.Location = New System.Drawing.Point(250, 548)
        Me.openingstkbtn.Name = "openingstkbtn"
        Me.openingstkbtn.Size = New System.Drawing.Size(100, 20)
        Me.openingstkbtn.Text = "openingstkbtn"
        '
        'OldDate
        '
        Me.OldDate.Location = New System.Drawing.Point(360, 548)
        Me.OldDate.Name = "OldDate"
        Me.OldDate.Size = New System.Drawing.Size(100, 20)
        '
        'OpeningstkLastDate
        '
        Me.OpeningstkLastDate.Location = New System.Drawing.Point(470, 548)
        Me.OpeningstkLastDate.Name = "OpeningstkLastDate"
        Me.OpeningstkLastDate.Size = New System.Drawing.Size(100, 20)
        '
        'OpeningStk
        '
        Me.OpeningStk.Location = New System.Drawing.Point(250, 570)
        Me.OpeningStk.Name = "OpeningStk"
        Me.OpeningStk.Size = New System.Drawing.Size(100, 20)
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(360, 570)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(100, 20)
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(470, 570)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(100, 20)
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(250, 592)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(100, 20)
        Me.RadioButton1.Text = "RadioButton1"
        '
        'OpeningStockAmountTextBox
        '
        Me.OpeningStockAmountTextBox.Location = New System.Drawing.Point(360, 592)
        Me.OpeningStockAmountTextBox.Name = "OpeningStockAmountTextBox"
        Me.OpeningStockAmountTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'OpeningStock
        '
        Me.OpeningStock.Location = New System.Drawing.Point(470, 592)
        Me.OpeningStock.Name = "OpeningStock"
        Me.OpeningStock.Size = New System.Drawing.Size(100, 20)
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(250, 614)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox2.Text = "CheckBox2"
        '
        'openingprevious
        '
        Me.openingprevious.Location = New System.Drawing.Point(360, 614)
        Me.openingprevious.Name = "openingprevious"
        Me.openingprevious.Size = New System.Drawing.Size(100, 20)
        Me.openingprevious.Text = "openingprevious"
        '
        'TBFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.AccTBtblDataGridView)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "TBFrm"
        Me.Text = "Trial Balance"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PhysicalInventoryRegisterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountGroupHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccTBtblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.AccountGroupHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccTBtblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerHeadTblBindingNavigator.ResumeLayout(False)
        Me.LedgerHeadTblBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents LedgerHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerHeadTblBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LedgerHeadTblBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LedgerHeadTblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DRBtn As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents EndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents StartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents BranchHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter
    Friend WithEvents AllCheck As System.Windows.Forms.CheckBox
    Friend WithEvents BranchCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BranchHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CrBTN As System.Windows.Forms.Button
    Friend WithEvents BalBtn As System.Windows.Forms.Button
    Friend WithEvents OKBtn As System.Windows.Forms.Button
    Friend WithEvents ShowBttnn As System.Windows.Forms.Button
    Friend WithEvents AccTBtblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.AccTBtblTableAdapter
    Friend WithEvents AccTBtblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccTBtblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AccountGroupHeadTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.AccountGroupHeadTableAdapter
    Friend WithEvents AccountGroupHeadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountGroupHeadDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TotalAsset As System.Windows.Forms.Button
    Friend WithEvents AssetCalc As System.Windows.Forms.Button
    Friend WithEvents tempanswer As System.Windows.Forms.TextBox
    Friend WithEvents openingCalc As System.Windows.Forms.Button
    Friend WithEvents OpeningTotal As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents liabiliticalc As System.Windows.Forms.Button
    Friend WithEvents totalliabilities As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents capitalcalc As System.Windows.Forms.Button
    Friend WithEvents capitaltotal As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents directexpcalc As System.Windows.Forms.Button
    Friend WithEvents Direxptotal As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents IndirectExpCalc As System.Windows.Forms.Button
    Friend WithEvents IndirectExpTotal As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents DirIncCalc As System.Windows.Forms.Button
    Friend WithEvents DirincTotal As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents IndirectIncCalc As System.Windows.Forms.Button
    Friend WithEvents IndirectIncTotal As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents totalbtn As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents pvrptgenat As System.Windows.Forms.Label
    Friend WithEvents CloseBtn As System.Windows.Forms.Button
    Friend WithEvents pvdatebetween As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents pvtittle As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents pttempsettlink As System.Windows.Forms.LinkLabel
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents pvtemplagridbtn As System.Windows.Forms.Button
    Friend WithEvents pvtemplatepreviewbtn As System.Windows.Forms.Button
    Friend WithEvents pvtemplatescmb As System.Windows.Forms.ComboBox
    Friend WithEvents ReportTittleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportTittleTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter
    Friend WithEvents ReportTittleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter
    Friend WithEvents CompanyTBLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ReDesignTemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteTemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshTemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadTemplatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenTemplateFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents reportgeneratedtime As System.Windows.Forms.DateTimePicker
    Friend WithEvents generatedatpicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedLedgerType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedStatementBalance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedgerUnder As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalDebit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalCredit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedAct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreviousPeriodDR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreviousPeriodCR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreviousPeriodTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents veryolddate As System.Windows.Forms.DateTimePicker
    Friend WithEvents openingdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents totalassetpreviousbal As System.Windows.Forms.Button
    Friend WithEvents Tempanswer2 As System.Windows.Forms.TextBox
    Friend WithEvents liabilitiestot2 As System.Windows.Forms.Button
    Friend WithEvents totalcapital2 As System.Windows.Forms.Button
    Friend WithEvents DefInOpeningBalance As System.Windows.Forms.TextBox
    Friend WithEvents defopbtn As System.Windows.Forms.Button
    Friend WithEvents CarryChk As System.Windows.Forms.CheckBox
    Friend WithEvents diffbaltxt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ItemHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter
    Friend WithEvents ItemHeadTblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ItemName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemBarcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemAvailableQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemCategory As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemManufacturer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemRack As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemStockValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemReOrderLevel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReOrderCalc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockIN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockOUT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemTAXClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemMode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents openingout As System.Windows.Forms.Button
    Friend WithEvents openingin As System.Windows.Forms.Button
    Friend WithEvents openingstkbtn As System.Windows.Forms.Button
    Friend WithEvents OldDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents OpeningstkLastDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents OpeningStk As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents PhysicalInventoryRegisterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PhysicalInventoryRegisterTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.PhysicalInventoryRegisterTableAdapter
    Friend WithEvents OpeningStockAmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpeningStock As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TBId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedGroup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreviousPeriod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrentPeriod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccLedgerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents openingprevious As System.Windows.Forms.Button
End Class
