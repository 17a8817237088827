Namespace Global.DordaFen
Partial Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label1 As System.Windows.Forms.Label
        Dim EmployeeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KOT_OrderTaking))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.DataTab = New System.Windows.Forms.TabPage()
        Me.TableServeingBtn = New System.Windows.Forms.Button()
        Me.KOT_OrderSectionHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Employee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KOT_OrderSectionHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFenDBDataSet()
        Me.TableEmptyBtn = New System.Windows.Forms.Button()
        Me.DineInTab = New System.Windows.Forms.TabPage()
        Me.DineinLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LocationCmb = New System.Windows.Forms.ComboBox()
        Me.TakeAwayTab = New System.Windows.Forms.TabPage()
        Me.DeliveryTab = New System.Windows.Forms.TabPage()
        Me.PlatformsTab = New System.Windows.Forms.TabPage()
        Me.DriveTrhroughTab = New System.Windows.Forms.TabPage()
        Me.BookingTab = New System.Windows.Forms.TabPage()
        Me.ProcessingTab = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.GetStartTab = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.KOT_ItemsDataGridView1 = New System.Windows.Forms.DataGridView()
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
        Me.KOT_ItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KOT_OrdersV2DataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderMainNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserOR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KOT_OrdersV2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrderingTab = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.CategoryHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn485 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.WeightBtn = New System.Windows.Forms.Button()
        Me.QtyNegBtn = New System.Windows.Forms.Button()
        Me.PriceBtn = New System.Windows.Forms.Button()
        Me.NotesBtn = New System.Windows.Forms.Button()
        Me.QtyPleisBtn = New System.Windows.Forms.Button()
        Me.OpenDrawer = New System.Windows.Forms.Button()
        Me.btndelline = New System.Windows.Forms.Button()
        Me.PartyBtn = New System.Windows.Forms.Button()
        Me.RepritBttn = New System.Windows.Forms.Button()
        Me.DiscountBTN = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.OrderStartBtn = New System.Windows.Forms.Button()
        Me.EmployeeComboBox = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KOT_ItemsDataGridView = New System.Windows.Forms.DataGridView()
        Me.KOTtab = New System.Windows.Forms.TabPage()
        Me.KOT4RTBox = New System.Windows.Forms.RichTextBox()
        Me.KOT3RTBox = New System.Windows.Forms.RichTextBox()
        Me.KOT2RTBox = New System.Windows.Forms.RichTextBox()
        Me.KOT1RTBox = New System.Windows.Forms.RichTextBox()
        Me.HomeTab = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DriveThroughBtn = New System.Windows.Forms.Button()
        Me.PlatformBtn = New System.Windows.Forms.Button()
        Me.dineinbtn = New System.Windows.Forms.Button()
        Me.takeawaybtn = New System.Windows.Forms.Button()
        Me.deliverybtn = New System.Windows.Forms.Button()
        Me.SettingsTab = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.KotSettingsTab = New System.Windows.Forms.TabPage()
        Me.Section4Printer = New System.Windows.Forms.ComboBox()
        Me.Section4 = New System.Windows.Forms.ComboBox()
        Me.SectionsTBLBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Section3Printer = New System.Windows.Forms.ComboBox()
        Me.Section3 = New System.Windows.Forms.ComboBox()
        Me.SectionsTBLBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Section2Printer = New System.Windows.Forms.ComboBox()
        Me.Section2 = New System.Windows.Forms.ComboBox()
        Me.SectionsTBLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.Section1Printer = New System.Windows.Forms.ComboBox()
        Me.Section1 = New System.Windows.Forms.ComboBox()
        Me.SectionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectionChk1 = New System.Windows.Forms.CheckBox()
        Me.SectionChk2 = New System.Windows.Forms.CheckBox()
        Me.SectionChk3 = New System.Windows.Forms.CheckBox()
        Me.SectionChk4 = New System.Windows.Forms.CheckBox()
        Me.KOT_OrderSectionHeadBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.KOT_OrderSectionHeadBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FillByOrderTypeBranchLocationToolStrip = New System.Windows.Forms.ToolStrip()
        Me.OrderTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.OrderTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.BranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.BranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LocationToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LocationToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByOrderTypeBranchLocationToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByOrderTypeBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.OrderTypeToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.OrderTypeToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.BranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByOrderTypeBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.KOT_OrderSectionHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.KOT_OrderSectionHeadTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.FillByLedLedgerTypeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerTypeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.KOT_OrdersV2TableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.KOT_OrdersV2TableAdapter()
        Me.FillByOrderMainNOrderStatuToolStrip = New System.Windows.Forms.ToolStrip()
        Me.OrderMainNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.OrderMainNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.OrderStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.OrderStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByOrderMainNOrderStatuToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CategoryHeadTableAdapter()
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.KOT_ItemsTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.KOT_ItemsTableAdapter()
        Me.SectionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter()
        Me.FillByFillByOrderMainNoStatusBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.OrderMainNoToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.OrderMainNoToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.StatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.StatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.BranchToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.BranchToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByFillByOrderMainNoStatusBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByFillByOrderNoStatusBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.OrderNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.OrderNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.StatusToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.StatusToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BranchToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.BranchToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByFillByOrderNoStatusBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ItemHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemBatchStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemWarranty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCountryOfOrigin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemSection = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemServiceReminder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemServiceRemindDays = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemDueTittle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceList05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemAddons = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemSupplier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemRebatePer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemLastCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemAverageCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemLandingCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ordernumbtxt = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.UserNM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Customer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label1 = New System.Windows.Forms.Label()
        EmployeeLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.DataTab.SuspendLayout()
        CType(Me.KOT_OrderSectionHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOT_OrderSectionHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DineInTab.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.ProcessingTab.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.GetStartTab.SuspendLayout()
        CType(Me.KOT_ItemsDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOT_ItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOT_OrdersV2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOT_OrdersV2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrderingTab.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.CategoryHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOT_ItemsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KOTtab.SuspendLayout()
        Me.HomeTab.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SettingsTab.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.KotSettingsTab.SuspendLayout()
        CType(Me.SectionsTBLBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionsTBLBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionsTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOT_OrderSectionHeadBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KOT_OrderSectionHeadBindingNavigator.SuspendLayout()
        Me.FillByOrderTypeBranchLocationToolStrip.SuspendLayout()
        Me.FillByOrderTypeBranchToolStrip.SuspendLayout()
        Me.FillByLedLedgerTypeToolStrip.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.FillByOrderMainNOrderStatuToolStrip.SuspendLayout()
        Me.FillByFillByOrderMainNoStatusBranchToolStrip.SuspendLayout()
        Me.FillByFillByOrderNoStatusBranchToolStrip.SuspendLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(12, 9)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(172, 31)
        Label1.TabIndex = 367
        Label1.Text = "Order Taking"
        '
        'EmployeeLabel
        '
        EmployeeLabel.AutoSize = True
        EmployeeLabel.Location = New System.Drawing.Point(82, 431)
        EmployeeLabel.Name = "EmployeeLabel"
        EmployeeLabel.Size = New System.Drawing.Size(38, 13)
        EmployeeLabel.TabIndex = 22485
        EmployeeLabel.Text = "Waiter"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.DataTab)
        Me.TabControl1.Controls.Add(Me.DineInTab)
        Me.TabControl1.Controls.Add(Me.TakeAwayTab)
        Me.TabControl1.Controls.Add(Me.DeliveryTab)
        Me.TabControl1.Controls.Add(Me.PlatformsTab)
        Me.TabControl1.Controls.Add(Me.DriveTrhroughTab)
        Me.TabControl1.Controls.Add(Me.BookingTab)
        Me.TabControl1.Controls.Add(Me.ProcessingTab)
        Me.TabControl1.Controls.Add(Me.HomeTab)
        Me.TabControl1.Controls.Add(Me.SettingsTab)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 50)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(981, 800)
        Me.TabControl1.TabIndex = 0
        '
        'DataTab
        '
        Me.DataTab.Controls.Add(Me.ordernumbtxt)
        Me.DataTab.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.DataTab.Controls.Add(Me.TableServeingBtn)
        Me.DataTab.Controls.Add(Me.KOT_OrderSectionHeadDataGridView)
        Me.DataTab.Controls.Add(Me.TableEmptyBtn)
        Me.DataTab.Location = New System.Drawing.Point(4, 25)
        Me.DataTab.Name = "DataTab"
        Me.DataTab.Padding = New System.Windows.Forms.Padding(3)
        Me.DataTab.Size = New System.Drawing.Size(973, 771)
        Me.DataTab.TabIndex = 0
        Me.DataTab.Text = "Data"
        Me.DataTab.UseVisualStyleBackColor = True
        '
        'TableServeingBtn
        '
        Me.TableServeingBtn.BackColor = System.Drawing.Color.Teal
        Me.TableServeingBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TableServeingBtn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.TableServeingBtn.FlatAppearance.BorderSize = 0
        Me.TableServeingBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.TableServeingBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.TableServeingBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TableServeingBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TableServeingBtn.ForeColor = System.Drawing.Color.White
        Me.TableServeingBtn.Image = CType(resources.GetObject("TableServeingBtn.Image"), System.Drawing.Image)
        Me.TableServeingBtn.Location = New System.Drawing.Point(92, 15)
        Me.TableServeingBtn.Name = "TableServeingBtn"
        Me.TableServeingBtn.Size = New System.Drawing.Size(63, 46)
        Me.TableServeingBtn.TabIndex = 22469
        Me.TableServeingBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TableServeingBtn.UseVisualStyleBackColor = False
        '
        'KOT_OrderSectionHeadDataGridView
        '
        Me.KOT_OrderSectionHeadDataGridView.AllowUserToAddRows = False
        Me.KOT_OrderSectionHeadDataGridView.AllowUserToDeleteRows = False
        Me.KOT_OrderSectionHeadDataGridView.AutoGenerateColumns = False
        Me.KOT_OrderSectionHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KOT_OrderSectionHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Employee, Me.Status})
        Me.KOT_OrderSectionHeadDataGridView.DataSource = Me.KOT_OrderSectionHeadBindingSource
        Me.KOT_OrderSectionHeadDataGridView.Location = New System.Drawing.Point(18, 139)
        Me.KOT_OrderSectionHeadDataGridView.Name = "KOT_OrderSectionHeadDataGridView"
        Me.KOT_OrderSectionHeadDataGridView.ReadOnly = True
        Me.KOT_OrderSectionHeadDataGridView.Size = New System.Drawing.Size(436, 119)
        Me.KOT_OrderSectionHeadDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SN"
        Me.DataGridViewTextBoxColumn1.HeaderText = "SN"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "OrderType"
        Me.DataGridViewTextBoxColumn2.HeaderText = "OrderType"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Location"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Idendifier"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Idendifier"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "PriceList"
        Me.DataGridViewTextBoxColumn5.HeaderText = "PriceList"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Branch"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'Employee
        '
        Me.Employee.DataPropertyName = "Employee"
        Me.Employee.HeaderText = "Employee"
        Me.Employee.Name = "Employee"
        Me.Employee.ReadOnly = True
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        '
        'KOT_OrderSectionHeadBindingSource
        '
        Me.KOT_OrderSectionHeadBindingSource.DataMember = "KOT_OrderSectionHead"
        Me.KOT_OrderSectionHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableEmptyBtn
        '
        Me.TableEmptyBtn.BackColor = System.Drawing.Color.Teal
        Me.TableEmptyBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TableEmptyBtn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.TableEmptyBtn.FlatAppearance.BorderSize = 0
        Me.TableEmptyBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.TableEmptyBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.TableEmptyBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TableEmptyBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TableEmptyBtn.ForeColor = System.Drawing.Color.White
        Me.TableEmptyBtn.Image = CType(resources.GetObject("TableEmptyBtn.Image"), System.Drawing.Image)
        Me.TableEmptyBtn.Location = New System.Drawing.Point(18, 15)
        Me.TableEmptyBtn.Name = "TableEmptyBtn"
        Me.TableEmptyBtn.Size = New System.Drawing.Size(68, 46)
        Me.TableEmptyBtn.TabIndex = 22470
        Me.TableEmptyBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TableEmptyBtn.UseVisualStyleBackColor = False
        '
        'DineInTab
        '
        Me.DineInTab.Controls.Add(Me.DineinLayoutPanel1)
        Me.DineInTab.Controls.Add(Me.Panel3)
        Me.DineInTab.Location = New System.Drawing.Point(4, 25)
        Me.DineInTab.Name = "DineInTab"
        Me.DineInTab.Padding = New System.Windows.Forms.Padding(3)
        Me.DineInTab.Size = New System.Drawing.Size(973, 771)
        Me.DineInTab.TabIndex = 1
        Me.DineInTab.Text = "DineIn"
        Me.DineInTab.UseVisualStyleBackColor = True
        '
        'DineinLayoutPanel1
        '
        Me.DineinLayoutPanel1.AutoScroll = True
        Me.DineinLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.DineinLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DineinLayoutPanel1.Location = New System.Drawing.Point(3, 68)
        Me.DineinLayoutPanel1.Name = "DineinLayoutPanel1"
        Me.DineinLayoutPanel1.Size = New System.Drawing.Size(967, 700)
        Me.DineinLayoutPanel1.TabIndex = 22458
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.LocationCmb)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(967, 65)
        Me.Panel3.TabIndex = 0
        '
        'LocationCmb
        '
        Me.LocationCmb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LocationCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LocationCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationCmb.FormattingEnabled = True
        Me.LocationCmb.Items.AddRange(New Object() {"Ground Floor", "First Floor", "Second Floor", "VIP Room", "Family Section", "Outdoor", "Terrace", "Garden", "Balcony", "AC Hall", "Non-AC Hall", "Private Dining", "Default", "All"})
        Me.LocationCmb.Location = New System.Drawing.Point(0, 0)
        Me.LocationCmb.Name = "LocationCmb"
        Me.LocationCmb.Size = New System.Drawing.Size(967, 63)
        Me.LocationCmb.TabIndex = 415
        '
        'TakeAwayTab
        '
        Me.TakeAwayTab.Location = New System.Drawing.Point(4, 25)
        Me.TakeAwayTab.Name = "TakeAwayTab"
        Me.TakeAwayTab.Padding = New System.Windows.Forms.Padding(3)
        Me.TakeAwayTab.Size = New System.Drawing.Size(973, 771)
        Me.TakeAwayTab.TabIndex = 2
        Me.TakeAwayTab.Text = "TakeAway"
        Me.TakeAwayTab.UseVisualStyleBackColor = True
        '
        'DeliveryTab
        '
        Me.DeliveryTab.Location = New System.Drawing.Point(4, 25)
        Me.DeliveryTab.Name = "DeliveryTab"
        Me.DeliveryTab.Padding = New System.Windows.Forms.Padding(3)
        Me.DeliveryTab.Size = New System.Drawing.Size(973, 771)
        Me.DeliveryTab.TabIndex = 3
        Me.DeliveryTab.Text = "Delivery"
        Me.DeliveryTab.UseVisualStyleBackColor = True
        '
        'PlatformsTab
        '
        Me.PlatformsTab.Location = New System.Drawing.Point(4, 25)
        Me.PlatformsTab.Name = "PlatformsTab"
        Me.PlatformsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.PlatformsTab.Size = New System.Drawing.Size(973, 771)
        Me.PlatformsTab.TabIndex = 4
        Me.PlatformsTab.Text = "Platforms"
        Me.PlatformsTab.UseVisualStyleBackColor = True
        '
        'DriveTrhroughTab
        '
        Me.DriveTrhroughTab.Location = New System.Drawing.Point(4, 25)
        Me.DriveTrhroughTab.Name = "DriveTrhroughTab"
        Me.DriveTrhroughTab.Padding = New System.Windows.Forms.Padding(3)
        Me.DriveTrhroughTab.Size = New System.Drawing.Size(973, 771)
        Me.DriveTrhroughTab.TabIndex = 5
        Me.DriveTrhroughTab.Text = "DriveTrhrough"
        Me.DriveTrhroughTab.UseVisualStyleBackColor = True
        '
        'BookingTab
        '
        Me.BookingTab.Location = New System.Drawing.Point(4, 25)
        Me.BookingTab.Name = "BookingTab"
        Me.BookingTab.Padding = New System.Windows.Forms.Padding(3)
        Me.BookingTab.Size = New System.Drawing.Size(973, 771)
        Me.BookingTab.TabIndex = 6
        Me.BookingTab.Text = "Booking"
        Me.BookingTab.UseVisualStyleBackColor = True
        '
        'ProcessingTab
        '
        Me.ProcessingTab.BackColor = System.Drawing.SystemColors.Control
        Me.ProcessingTab.Controls.Add(Me.TabControl2)
        Me.ProcessingTab.Location = New System.Drawing.Point(4, 25)
        Me.ProcessingTab.Name = "ProcessingTab"
        Me.ProcessingTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ProcessingTab.Size = New System.Drawing.Size(973, 771)
        Me.ProcessingTab.TabIndex = 7
        Me.ProcessingTab.Text = "Processing"
        '
        'TabControl2
        '
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl2.Controls.Add(Me.GetStartTab)
        Me.TabControl2.Controls.Add(Me.OrderingTab)
        Me.TabControl2.Controls.Add(Me.KOTtab)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(3, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(967, 765)
        Me.TabControl2.TabIndex = 12
        '
        'GetStartTab
        '
        Me.GetStartTab.Controls.Add(Me.Button3)
        Me.GetStartTab.Controls.Add(Me.Button1)
        Me.GetStartTab.Controls.Add(Me.KOT_ItemsDataGridView1)
        Me.GetStartTab.Controls.Add(Me.KOT_OrdersV2DataGridView)
        Me.GetStartTab.Location = New System.Drawing.Point(4, 25)
        Me.GetStartTab.Name = "GetStartTab"
        Me.GetStartTab.Padding = New System.Windows.Forms.Padding(3)
        Me.GetStartTab.Size = New System.Drawing.Size(959, 736)
        Me.GetStartTab.TabIndex = 0
        Me.GetStartTab.Text = "GetStart"
        Me.GetStartTab.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(566, 340)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 417
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(566, 299)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 416
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'KOT_ItemsDataGridView1
        '
        Me.KOT_ItemsDataGridView1.AllowUserToAddRows = False
        Me.KOT_ItemsDataGridView1.AllowUserToDeleteRows = False
        Me.KOT_ItemsDataGridView1.AutoGenerateColumns = False
        Me.KOT_ItemsDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KOT_ItemsDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71})
        Me.KOT_ItemsDataGridView1.DataSource = Me.KOT_ItemsBindingSource
        Me.KOT_ItemsDataGridView1.Location = New System.Drawing.Point(3, 229)
        Me.KOT_ItemsDataGridView1.Name = "KOT_ItemsDataGridView1"
        Me.KOT_ItemsDataGridView1.ReadOnly = True
        Me.KOT_ItemsDataGridView1.Size = New System.Drawing.Size(417, 220)
        Me.KOT_ItemsDataGridView1.TabIndex = 415
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "SN"
        Me.DataGridViewTextBoxColumn47.HeaderText = "SN"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "Branch"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "Dateandtime"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Dateandtime"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "OrderNo"
        Me.DataGridViewTextBoxColumn50.HeaderText = "OrderNo"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "OrderMainNo"
        Me.DataGridViewTextBoxColumn51.HeaderText = "OrderMainNo"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "OrderType"
        Me.DataGridViewTextBoxColumn52.HeaderText = "OrderType"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Location"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Idendifier"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Idendifier"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "Waiter"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Waiter"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn57.HeaderText = "ItemCode"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn58.HeaderText = "ItemName"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Barcode"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Barcode"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Category"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "Section"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Section"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "Addons"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Addons"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "Qty"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "Unit"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "Rate"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "VatPercentage"
        Me.DataGridViewTextBoxColumn66.HeaderText = "VatPercentage"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "Total"
        Me.DataGridViewTextBoxColumn67.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "UserNM"
        Me.DataGridViewTextBoxColumn68.HeaderText = "UserNM"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "Customer"
        Me.DataGridViewTextBoxColumn69.HeaderText = "Customer"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "Address"
        Me.DataGridViewTextBoxColumn70.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "Note"
        Me.DataGridViewTextBoxColumn71.HeaderText = "Note"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        '
        'KOT_ItemsBindingSource
        '
        Me.KOT_ItemsBindingSource.DataMember = "KOT_Items"
        Me.KOT_ItemsBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'KOT_OrdersV2DataGridView
        '
        Me.KOT_OrdersV2DataGridView.AllowUserToAddRows = False
        Me.KOT_OrdersV2DataGridView.AllowUserToDeleteRows = False
        Me.KOT_OrdersV2DataGridView.AutoGenerateColumns = False
        Me.KOT_OrdersV2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KOT_OrdersV2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.OrderMainNo, Me.UserOR})
        Me.KOT_OrdersV2DataGridView.DataSource = Me.KOT_OrdersV2BindingSource
        Me.KOT_OrdersV2DataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.KOT_OrdersV2DataGridView.Location = New System.Drawing.Point(3, 3)
        Me.KOT_OrdersV2DataGridView.Name = "KOT_OrdersV2DataGridView"
        Me.KOT_OrdersV2DataGridView.ReadOnly = True
        Me.KOT_OrdersV2DataGridView.Size = New System.Drawing.Size(953, 220)
        Me.KOT_OrdersV2DataGridView.TabIndex = 415
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "SN"
        Me.DataGridViewTextBoxColumn7.HeaderText = "SN"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "OrderNo"
        Me.DataGridViewTextBoxColumn8.HeaderText = "OrderNo"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Branch"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "OrderType"
        Me.DataGridViewTextBoxColumn10.HeaderText = "OrderType"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PriceList"
        Me.DataGridViewTextBoxColumn11.HeaderText = "PriceList"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Location"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "TablePlatform"
        Me.DataGridViewTextBoxColumn13.HeaderText = "TablePlatform"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Customer"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Customer"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "MobileNo"
        Me.DataGridViewTextBoxColumn15.HeaderText = "MobileNo"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "DeliveryAddress"
        Me.DataGridViewTextBoxColumn16.HeaderText = "DeliveryAddress"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "CheckInTime"
        Me.DataGridViewTextBoxColumn17.HeaderText = "CheckInTime"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ElapsedTime"
        Me.DataGridViewTextBoxColumn18.HeaderText = "ElapsedTime"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "CheckoutTime"
        Me.DataGridViewTextBoxColumn19.HeaderText = "CheckoutTime"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ReferenceNo"
        Me.DataGridViewTextBoxColumn20.HeaderText = "ReferenceNo"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "OrderStatus"
        Me.DataGridViewTextBoxColumn21.HeaderText = "OrderStatus"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Waiter"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Waiter"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Amount"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "PaymentStatus"
        Me.DataGridViewTextBoxColumn24.HeaderText = "PaymentStatus"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "KitchenStatus"
        Me.DataGridViewTextBoxColumn25.HeaderText = "KitchenStatus"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'OrderMainNo
        '
        Me.OrderMainNo.DataPropertyName = "OrderMainNo"
        Me.OrderMainNo.HeaderText = "OrderMainNo"
        Me.OrderMainNo.Name = "OrderMainNo"
        Me.OrderMainNo.ReadOnly = True
        '
        'UserOR
        '
        Me.UserOR.DataPropertyName = "UserOR"
        Me.UserOR.HeaderText = "UserOR"
        Me.UserOR.Name = "UserOR"
        Me.UserOR.ReadOnly = True
        '
        'KOT_OrdersV2BindingSource
        '
        Me.KOT_OrdersV2BindingSource.DataMember = "KOT_OrdersV2"
        Me.KOT_OrdersV2BindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'OrderingTab
        '
        Me.OrderingTab.Controls.Add(Me.Panel5)
        Me.OrderingTab.Controls.Add(Me.Panel6)
        Me.OrderingTab.Controls.Add(Me.Panel4)
        Me.OrderingTab.Location = New System.Drawing.Point(4, 25)
        Me.OrderingTab.Name = "OrderingTab"
        Me.OrderingTab.Padding = New System.Windows.Forms.Padding(3)
        Me.OrderingTab.Size = New System.Drawing.Size(959, 736)
        Me.OrderingTab.TabIndex = 1
        Me.OrderingTab.Text = "Ordering"
        Me.OrderingTab.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.FlowLayoutPanel2)
        Me.Panel5.Controls.Add(Me.CategoryHeadDataGridView)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(470, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(486, 730)
        Me.Panel5.TabIndex = 1
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(139, 0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(347, 730)
        Me.FlowLayoutPanel2.TabIndex = 14
        '
        'CategoryHeadDataGridView
        '
        Me.CategoryHeadDataGridView.AllowUserToAddRows = False
        Me.CategoryHeadDataGridView.AllowUserToDeleteRows = False
        Me.CategoryHeadDataGridView.AutoGenerateColumns = False
        Me.CategoryHeadDataGridView.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.CategoryHeadDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CategoryHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.CategoryHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CategoryHeadDataGridView.ColumnHeadersVisible = False
        Me.CategoryHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn485})
        Me.CategoryHeadDataGridView.DataSource = Me.CategoryHeadBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CategoryHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.CategoryHeadDataGridView.Dock = System.Windows.Forms.DockStyle.Left
        Me.CategoryHeadDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CategoryHeadDataGridView.Name = "CategoryHeadDataGridView"
        Me.CategoryHeadDataGridView.ReadOnly = True
        Me.CategoryHeadDataGridView.RowHeadersVisible = False
        Me.CategoryHeadDataGridView.RowTemplate.Height = 50
        Me.CategoryHeadDataGridView.Size = New System.Drawing.Size(139, 730)
        Me.CategoryHeadDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn485
        '
        Me.DataGridViewTextBoxColumn485.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn485.DataPropertyName = "CategoryName"
        Me.DataGridViewTextBoxColumn485.HeaderText = "CategoryName"
        Me.DataGridViewTextBoxColumn485.Name = "DataGridViewTextBoxColumn485"
        Me.DataGridViewTextBoxColumn485.ReadOnly = True
        '
        'CategoryHeadBindingSource
        '
        Me.CategoryHeadBindingSource.DataMember = "CategoryHead"
        Me.CategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Panel6.Controls.Add(Me.WeightBtn)
        Me.Panel6.Controls.Add(Me.QtyNegBtn)
        Me.Panel6.Controls.Add(Me.PriceBtn)
        Me.Panel6.Controls.Add(Me.NotesBtn)
        Me.Panel6.Controls.Add(Me.QtyPleisBtn)
        Me.Panel6.Controls.Add(Me.OpenDrawer)
        Me.Panel6.Controls.Add(Me.btndelline)
        Me.Panel6.Controls.Add(Me.PartyBtn)
        Me.Panel6.Controls.Add(Me.RepritBttn)
        Me.Panel6.Controls.Add(Me.DiscountBTN)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(390, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(80, 730)
        Me.Panel6.TabIndex = 2
        '
        'WeightBtn
        '
        Me.WeightBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.WeightBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WeightBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.WeightBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.WeightBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.WeightBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.WeightBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WeightBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightBtn.ForeColor = System.Drawing.Color.White
        Me.WeightBtn.Image = CType(resources.GetObject("WeightBtn.Image"), System.Drawing.Image)
        Me.WeightBtn.Location = New System.Drawing.Point(-1, 141)
        Me.WeightBtn.Name = "WeightBtn"
        Me.WeightBtn.Size = New System.Drawing.Size(82, 72)
        Me.WeightBtn.TabIndex = 22458
        Me.WeightBtn.Text = "Weight"
        Me.WeightBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.WeightBtn.UseVisualStyleBackColor = False
        '
        'QtyNegBtn
        '
        Me.QtyNegBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.QtyNegBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.QtyNegBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.QtyNegBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.QtyNegBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.QtyNegBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.QtyNegBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QtyNegBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QtyNegBtn.ForeColor = System.Drawing.Color.White
        Me.QtyNegBtn.Image = CType(resources.GetObject("QtyNegBtn.Image"), System.Drawing.Image)
        Me.QtyNegBtn.Location = New System.Drawing.Point(-1, 70)
        Me.QtyNegBtn.Name = "QtyNegBtn"
        Me.QtyNegBtn.Size = New System.Drawing.Size(82, 72)
        Me.QtyNegBtn.TabIndex = 22457
        Me.QtyNegBtn.Text = "Qty"
        Me.QtyNegBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.QtyNegBtn.UseVisualStyleBackColor = False
        '
        'PriceBtn
        '
        Me.PriceBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.PriceBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PriceBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PriceBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.PriceBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.PriceBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.PriceBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PriceBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceBtn.ForeColor = System.Drawing.Color.White
        Me.PriceBtn.Image = CType(resources.GetObject("PriceBtn.Image"), System.Drawing.Image)
        Me.PriceBtn.Location = New System.Drawing.Point(-1, 212)
        Me.PriceBtn.Name = "PriceBtn"
        Me.PriceBtn.Size = New System.Drawing.Size(82, 72)
        Me.PriceBtn.TabIndex = 22456
        Me.PriceBtn.Text = "Price"
        Me.PriceBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PriceBtn.UseVisualStyleBackColor = False
        '
        'NotesBtn
        '
        Me.NotesBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.NotesBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.NotesBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NotesBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.NotesBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.NotesBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.NotesBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotesBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesBtn.ForeColor = System.Drawing.Color.White
        Me.NotesBtn.Image = CType(resources.GetObject("NotesBtn.Image"), System.Drawing.Image)
        Me.NotesBtn.Location = New System.Drawing.Point(-1, 354)
        Me.NotesBtn.Name = "NotesBtn"
        Me.NotesBtn.Size = New System.Drawing.Size(82, 72)
        Me.NotesBtn.TabIndex = 22455
        Me.NotesBtn.Text = "Notes"
        Me.NotesBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.NotesBtn.UseVisualStyleBackColor = False
        '
        'QtyPleisBtn
        '
        Me.QtyPleisBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.QtyPleisBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.QtyPleisBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.QtyPleisBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.QtyPleisBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.QtyPleisBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.QtyPleisBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QtyPleisBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QtyPleisBtn.ForeColor = System.Drawing.Color.White
        Me.QtyPleisBtn.Image = CType(resources.GetObject("QtyPleisBtn.Image"), System.Drawing.Image)
        Me.QtyPleisBtn.Location = New System.Drawing.Point(-1, -1)
        Me.QtyPleisBtn.Name = "QtyPleisBtn"
        Me.QtyPleisBtn.Size = New System.Drawing.Size(82, 72)
        Me.QtyPleisBtn.TabIndex = 22454
        Me.QtyPleisBtn.Text = "Qty"
        Me.QtyPleisBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.QtyPleisBtn.UseVisualStyleBackColor = False
        '
        'OpenDrawer
        '
        Me.OpenDrawer.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.OpenDrawer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OpenDrawer.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.OpenDrawer.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.OpenDrawer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.OpenDrawer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.OpenDrawer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenDrawer.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.OpenDrawer.ForeColor = System.Drawing.Color.White
        Me.OpenDrawer.Image = CType(resources.GetObject("OpenDrawer.Image"), System.Drawing.Image)
        Me.OpenDrawer.Location = New System.Drawing.Point(-1, 567)
        Me.OpenDrawer.Name = "OpenDrawer"
        Me.OpenDrawer.Size = New System.Drawing.Size(82, 72)
        Me.OpenDrawer.TabIndex = 22441
        Me.OpenDrawer.Text = "Open"
        Me.OpenDrawer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.OpenDrawer.UseVisualStyleBackColor = False
        '
        'btndelline
        '
        Me.btndelline.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.btndelline.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btndelline.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btndelline.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btndelline.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btndelline.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btndelline.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndelline.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndelline.ForeColor = System.Drawing.Color.White
        Me.btndelline.Image = CType(resources.GetObject("btndelline.Image"), System.Drawing.Image)
        Me.btndelline.Location = New System.Drawing.Point(-1, 425)
        Me.btndelline.Name = "btndelline"
        Me.btndelline.Size = New System.Drawing.Size(82, 72)
        Me.btndelline.TabIndex = 22421
        Me.btndelline.Text = "Delete Line"
        Me.btndelline.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btndelline.UseVisualStyleBackColor = False
        '
        'PartyBtn
        '
        Me.PartyBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.PartyBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PartyBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PartyBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.PartyBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.PartyBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.PartyBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartyBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartyBtn.ForeColor = System.Drawing.Color.White
        Me.PartyBtn.Image = CType(resources.GetObject("PartyBtn.Image"), System.Drawing.Image)
        Me.PartyBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PartyBtn.Location = New System.Drawing.Point(-1, 638)
        Me.PartyBtn.Name = "PartyBtn"
        Me.PartyBtn.Size = New System.Drawing.Size(82, 72)
        Me.PartyBtn.TabIndex = 22444
        Me.PartyBtn.Text = "Stock Enq"
        Me.PartyBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PartyBtn.UseVisualStyleBackColor = False
        '
        'RepritBttn
        '
        Me.RepritBttn.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.RepritBttn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.RepritBttn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RepritBttn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.RepritBttn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.RepritBttn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.RepritBttn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepritBttn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepritBttn.ForeColor = System.Drawing.Color.White
        Me.RepritBttn.Image = CType(resources.GetObject("RepritBttn.Image"), System.Drawing.Image)
        Me.RepritBttn.Location = New System.Drawing.Point(-1, 496)
        Me.RepritBttn.Name = "RepritBttn"
        Me.RepritBttn.Size = New System.Drawing.Size(82, 72)
        Me.RepritBttn.TabIndex = 22445
        Me.RepritBttn.Text = "Re-print"
        Me.RepritBttn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RepritBttn.UseVisualStyleBackColor = False
        '
        'DiscountBTN
        '
        Me.DiscountBTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.DiscountBTN.BackgroundImage = CType(resources.GetObject("DiscountBTN.BackgroundImage"), System.Drawing.Image)
        Me.DiscountBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DiscountBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DiscountBTN.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.DiscountBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.DiscountBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.DiscountBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DiscountBTN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountBTN.ForeColor = System.Drawing.Color.White
        Me.DiscountBTN.Location = New System.Drawing.Point(-1, 283)
        Me.DiscountBTN.Name = "DiscountBTN"
        Me.DiscountBTN.Size = New System.Drawing.Size(82, 72)
        Me.DiscountBTN.TabIndex = 22452
        Me.DiscountBTN.Text = "Bill Discount"
        Me.DiscountBTN.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DiscountBTN.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.OrderStartBtn)
        Me.Panel4.Controls.Add(Me.EmployeeComboBox)
        Me.Panel4.Controls.Add(EmployeeLabel)
        Me.Panel4.Controls.Add(Me.KOT_ItemsDataGridView)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(387, 730)
        Me.Panel4.TabIndex = 0
        '
        'OrderStartBtn
        '
        Me.OrderStartBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.OrderStartBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OrderStartBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.OrderStartBtn.FlatAppearance.BorderSize = 0
        Me.OrderStartBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.OrderStartBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.OrderStartBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OrderStartBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrderStartBtn.ForeColor = System.Drawing.Color.White
        Me.OrderStartBtn.Location = New System.Drawing.Point(85, 492)
        Me.OrderStartBtn.Name = "OrderStartBtn"
        Me.OrderStartBtn.Size = New System.Drawing.Size(239, 53)
        Me.OrderStartBtn.TabIndex = 22487
        Me.OrderStartBtn.Text = "Order Start"
        Me.OrderStartBtn.UseVisualStyleBackColor = False
        '
        'EmployeeComboBox
        '
        Me.EmployeeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KOT_OrderSectionHeadBindingSource, "Employee", True))
        Me.EmployeeComboBox.DataSource = Me.LedgerHeadTblBindingSource
        Me.EmployeeComboBox.DisplayMember = "LedName"
        Me.EmployeeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EmployeeComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!)
        Me.EmployeeComboBox.FormattingEnabled = True
        Me.EmployeeComboBox.Location = New System.Drawing.Point(85, 447)
        Me.EmployeeComboBox.Name = "EmployeeComboBox"
        Me.EmployeeComboBox.Size = New System.Drawing.Size(239, 39)
        Me.EmployeeComboBox.TabIndex = 22486
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'KOT_ItemsDataGridView
        '
        Me.KOT_ItemsDataGridView.AllowUserToAddRows = False
        Me.KOT_ItemsDataGridView.AllowUserToDeleteRows = False
        Me.KOT_ItemsDataGridView.AutoGenerateColumns = False
        Me.KOT_ItemsDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.KOT_ItemsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KOT_ItemsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KOT_ItemsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.UserNM, Me.Customer, Me.Address, Me.Note})
        Me.KOT_ItemsDataGridView.DataSource = Me.KOT_ItemsBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KOT_ItemsDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.KOT_ItemsDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.KOT_ItemsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.KOT_ItemsDataGridView.Name = "KOT_ItemsDataGridView"
        Me.KOT_ItemsDataGridView.ReadOnly = True
        Me.KOT_ItemsDataGridView.RowHeadersVisible = False
        Me.KOT_ItemsDataGridView.RowTemplate.Height = 30
        Me.KOT_ItemsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.KOT_ItemsDataGridView.Size = New System.Drawing.Size(387, 396)
        Me.KOT_ItemsDataGridView.TabIndex = 22483
        '
        'KOTtab
        '
        Me.KOTtab.Controls.Add(Me.KOT4RTBox)
        Me.KOTtab.Controls.Add(Me.KOT3RTBox)
        Me.KOTtab.Controls.Add(Me.KOT2RTBox)
        Me.KOTtab.Controls.Add(Me.KOT1RTBox)
        Me.KOTtab.Location = New System.Drawing.Point(4, 25)
        Me.KOTtab.Name = "KOTtab"
        Me.KOTtab.Padding = New System.Windows.Forms.Padding(3)
        Me.KOTtab.Size = New System.Drawing.Size(959, 736)
        Me.KOTtab.TabIndex = 2
        Me.KOTtab.Text = "KOT"
        Me.KOTtab.UseVisualStyleBackColor = True
        '
        'KOT4RTBox
        '
        Me.KOT4RTBox.Location = New System.Drawing.Point(876, 40)
        Me.KOT4RTBox.Name = "KOT4RTBox"
        Me.KOT4RTBox.Size = New System.Drawing.Size(276, 332)
        Me.KOT4RTBox.TabIndex = 3
        Me.KOT4RTBox.Text = ""
        '
        'KOT3RTBox
        '
        Me.KOT3RTBox.Location = New System.Drawing.Point(594, 40)
        Me.KOT3RTBox.Name = "KOT3RTBox"
        Me.KOT3RTBox.Size = New System.Drawing.Size(276, 332)
        Me.KOT3RTBox.TabIndex = 2
        Me.KOT3RTBox.Text = ""
        '
        'KOT2RTBox
        '
        Me.KOT2RTBox.Location = New System.Drawing.Point(312, 40)
        Me.KOT2RTBox.Name = "KOT2RTBox"
        Me.KOT2RTBox.Size = New System.Drawing.Size(276, 332)
        Me.KOT2RTBox.TabIndex = 1
        Me.KOT2RTBox.Text = ""
        '
        'KOT1RTBox
        '
        Me.KOT1RTBox.Location = New System.Drawing.Point(30, 40)
        Me.KOT1RTBox.Name = "KOT1RTBox"
        Me.KOT1RTBox.Size = New System.Drawing.Size(276, 332)
        Me.KOT1RTBox.TabIndex = 0
        Me.KOT1RTBox.Text = ""
        '
        'HomeTab
        '
        Me.HomeTab.Controls.Add(Me.Panel1)
        Me.HomeTab.Location = New System.Drawing.Point(4, 25)
        Me.HomeTab.Name = "HomeTab"
        Me.HomeTab.Padding = New System.Windows.Forms.Padding(3)
        Me.HomeTab.Size = New System.Drawing.Size(973, 771)
        Me.HomeTab.TabIndex = 8
        Me.HomeTab.Text = "Home"
        Me.HomeTab.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DriveThroughBtn)
        Me.Panel1.Controls.Add(Me.PlatformBtn)
        Me.Panel1.Controls.Add(Me.dineinbtn)
        Me.Panel1.Controls.Add(Me.takeawaybtn)
        Me.Panel1.Controls.Add(Me.deliverybtn)
        Me.Panel1.Location = New System.Drawing.Point(190, 212)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(556, 221)
        Me.Panel1.TabIndex = 1
        '
        'DriveThroughBtn
        '
        Me.DriveThroughBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.DriveThroughBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DriveThroughBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DriveThroughBtn.FlatAppearance.BorderSize = 0
        Me.DriveThroughBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.DriveThroughBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.DriveThroughBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DriveThroughBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriveThroughBtn.ForeColor = System.Drawing.Color.White
        Me.DriveThroughBtn.Image = CType(resources.GetObject("DriveThroughBtn.Image"), System.Drawing.Image)
        Me.DriveThroughBtn.Location = New System.Drawing.Point(283, 115)
        Me.DriveThroughBtn.Name = "DriveThroughBtn"
        Me.DriveThroughBtn.Size = New System.Drawing.Size(172, 87)
        Me.DriveThroughBtn.TabIndex = 22452
        Me.DriveThroughBtn.Text = "Drive Through"
        Me.DriveThroughBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DriveThroughBtn.UseVisualStyleBackColor = False
        '
        'PlatformBtn
        '
        Me.PlatformBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.PlatformBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlatformBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PlatformBtn.FlatAppearance.BorderSize = 0
        Me.PlatformBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.PlatformBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.PlatformBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlatformBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlatformBtn.ForeColor = System.Drawing.Color.White
        Me.PlatformBtn.Image = CType(resources.GetObject("PlatformBtn.Image"), System.Drawing.Image)
        Me.PlatformBtn.Location = New System.Drawing.Point(105, 115)
        Me.PlatformBtn.Name = "PlatformBtn"
        Me.PlatformBtn.Size = New System.Drawing.Size(172, 87)
        Me.PlatformBtn.TabIndex = 453
        Me.PlatformBtn.Text = "Platforms"
        Me.PlatformBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PlatformBtn.UseVisualStyleBackColor = False
        '
        'dineinbtn
        '
        Me.dineinbtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.dineinbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.dineinbtn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.dineinbtn.FlatAppearance.BorderSize = 0
        Me.dineinbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.dineinbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.dineinbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dineinbtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.dineinbtn.ForeColor = System.Drawing.Color.White
        Me.dineinbtn.Image = CType(resources.GetObject("dineinbtn.Image"), System.Drawing.Image)
        Me.dineinbtn.Location = New System.Drawing.Point(10, 22)
        Me.dineinbtn.Name = "dineinbtn"
        Me.dineinbtn.Size = New System.Drawing.Size(172, 87)
        Me.dineinbtn.TabIndex = 22449
        Me.dineinbtn.Text = "Dine In"
        Me.dineinbtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.dineinbtn.UseVisualStyleBackColor = False
        '
        'takeawaybtn
        '
        Me.takeawaybtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.takeawaybtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.takeawaybtn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.takeawaybtn.FlatAppearance.BorderSize = 0
        Me.takeawaybtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.takeawaybtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.takeawaybtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.takeawaybtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.takeawaybtn.ForeColor = System.Drawing.Color.White
        Me.takeawaybtn.Image = CType(resources.GetObject("takeawaybtn.Image"), System.Drawing.Image)
        Me.takeawaybtn.Location = New System.Drawing.Point(366, 22)
        Me.takeawaybtn.Name = "takeawaybtn"
        Me.takeawaybtn.Size = New System.Drawing.Size(172, 87)
        Me.takeawaybtn.TabIndex = 22450
        Me.takeawaybtn.Text = "Take Away"
        Me.takeawaybtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.takeawaybtn.UseVisualStyleBackColor = False
        '
        'deliverybtn
        '
        Me.deliverybtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.deliverybtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.deliverybtn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.deliverybtn.FlatAppearance.BorderSize = 0
        Me.deliverybtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.deliverybtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.deliverybtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.deliverybtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.deliverybtn.ForeColor = System.Drawing.Color.White
        Me.deliverybtn.Image = CType(resources.GetObject("deliverybtn.Image"), System.Drawing.Image)
        Me.deliverybtn.Location = New System.Drawing.Point(188, 22)
        Me.deliverybtn.Name = "deliverybtn"
        Me.deliverybtn.Size = New System.Drawing.Size(172, 87)
        Me.deliverybtn.TabIndex = 22451
        Me.deliverybtn.Text = "Delivery"
        Me.deliverybtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.deliverybtn.UseVisualStyleBackColor = False
        '
        'SettingsTab
        '
        Me.SettingsTab.Controls.Add(Me.TabControl3)
        Me.SettingsTab.Location = New System.Drawing.Point(4, 25)
        Me.SettingsTab.Name = "SettingsTab"
        Me.SettingsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SettingsTab.Size = New System.Drawing.Size(973, 771)
        Me.SettingsTab.TabIndex = 9
        Me.SettingsTab.Text = "Settings"
        Me.SettingsTab.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl3.Controls.Add(Me.KotSettingsTab)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(3, 3)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(967, 765)
        Me.TabControl3.TabIndex = 0
        '
        'KotSettingsTab
        '
        Me.KotSettingsTab.Controls.Add(Me.Section4Printer)
        Me.KotSettingsTab.Controls.Add(Me.Section4)
        Me.KotSettingsTab.Controls.Add(Me.Section3Printer)
        Me.KotSettingsTab.Controls.Add(Me.Section3)
        Me.KotSettingsTab.Controls.Add(Me.Section2Printer)
        Me.KotSettingsTab.Controls.Add(Me.Section2)
        Me.KotSettingsTab.Controls.Add(Me.SaveBtn)
        Me.KotSettingsTab.Controls.Add(Me.Section1Printer)
        Me.KotSettingsTab.Controls.Add(Me.Section1)
        Me.KotSettingsTab.Controls.Add(Me.SectionChk1)
        Me.KotSettingsTab.Controls.Add(Me.SectionChk2)
        Me.KotSettingsTab.Controls.Add(Me.SectionChk3)
        Me.KotSettingsTab.Controls.Add(Me.SectionChk4)
        Me.KotSettingsTab.Location = New System.Drawing.Point(4, 25)
        Me.KotSettingsTab.Name = "KotSettingsTab"
        Me.KotSettingsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.KotSettingsTab.Size = New System.Drawing.Size(959, 736)
        Me.KotSettingsTab.TabIndex = 0
        Me.KotSettingsTab.Text = "KOT Settings"
        Me.KotSettingsTab.UseVisualStyleBackColor = True
        '
        'Section4Printer
        '
        Me.Section4Printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section4Printer.FormattingEnabled = True
        Me.Section4Printer.Location = New System.Drawing.Point(145, 357)
        Me.Section4Printer.Name = "Section4Printer"
        Me.Section4Printer.Size = New System.Drawing.Size(260, 21)
        Me.Section4Printer.TabIndex = 445
        Me.Section4Printer.Visible = False
        '
        'Section4
        '
        Me.Section4.DataSource = Me.SectionsTBLBindingSource3
        Me.Section4.DisplayMember = "SectionName"
        Me.Section4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section4.FormattingEnabled = True
        Me.Section4.Location = New System.Drawing.Point(145, 331)
        Me.Section4.Name = "Section4"
        Me.Section4.Size = New System.Drawing.Size(260, 21)
        Me.Section4.TabIndex = 444
        Me.Section4.Visible = False
        '
        'SectionsTBLBindingSource3
        '
        Me.SectionsTBLBindingSource3.DataMember = "SectionsTBL"
        Me.SectionsTBLBindingSource3.DataSource = Me.DordaFenDBDataSet
        '
        'Section3Printer
        '
        Me.Section3Printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section3Printer.FormattingEnabled = True
        Me.Section3Printer.Location = New System.Drawing.Point(145, 272)
        Me.Section3Printer.Name = "Section3Printer"
        Me.Section3Printer.Size = New System.Drawing.Size(260, 21)
        Me.Section3Printer.TabIndex = 443
        Me.Section3Printer.Visible = False
        '
        'Section3
        '
        Me.Section3.DataSource = Me.SectionsTBLBindingSource2
        Me.Section3.DisplayMember = "SectionName"
        Me.Section3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section3.FormattingEnabled = True
        Me.Section3.Location = New System.Drawing.Point(145, 246)
        Me.Section3.Name = "Section3"
        Me.Section3.Size = New System.Drawing.Size(260, 21)
        Me.Section3.TabIndex = 442
        Me.Section3.Visible = False
        '
        'SectionsTBLBindingSource2
        '
        Me.SectionsTBLBindingSource2.DataMember = "SectionsTBL"
        Me.SectionsTBLBindingSource2.DataSource = Me.DordaFenDBDataSet
        '
        'Section2Printer
        '
        Me.Section2Printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section2Printer.FormattingEnabled = True
        Me.Section2Printer.Location = New System.Drawing.Point(145, 184)
        Me.Section2Printer.Name = "Section2Printer"
        Me.Section2Printer.Size = New System.Drawing.Size(260, 21)
        Me.Section2Printer.TabIndex = 441
        Me.Section2Printer.Visible = False
        '
        'Section2
        '
        Me.Section2.DataSource = Me.SectionsTBLBindingSource1
        Me.Section2.DisplayMember = "SectionName"
        Me.Section2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section2.FormattingEnabled = True
        Me.Section2.Location = New System.Drawing.Point(145, 158)
        Me.Section2.Name = "Section2"
        Me.Section2.Size = New System.Drawing.Size(260, 21)
        Me.Section2.TabIndex = 440
        Me.Section2.Visible = False
        '
        'SectionsTBLBindingSource1
        '
        Me.SectionsTBLBindingSource1.DataMember = "SectionsTBL"
        Me.SectionsTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn.FlatAppearance.BorderSize = 0
        Me.SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.Location = New System.Drawing.Point(145, 401)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(260, 29)
        Me.SaveBtn.TabIndex = 439
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'Section1Printer
        '
        Me.Section1Printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section1Printer.FormattingEnabled = True
        Me.Section1Printer.Location = New System.Drawing.Point(145, 91)
        Me.Section1Printer.Name = "Section1Printer"
        Me.Section1Printer.Size = New System.Drawing.Size(260, 21)
        Me.Section1Printer.TabIndex = 438
        Me.Section1Printer.Visible = False
        '
        'Section1
        '
        Me.Section1.DataSource = Me.SectionsTBLBindingSource
        Me.Section1.DisplayMember = "SectionName"
        Me.Section1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section1.FormattingEnabled = True
        Me.Section1.Location = New System.Drawing.Point(145, 65)
        Me.Section1.Name = "Section1"
        Me.Section1.Size = New System.Drawing.Size(260, 21)
        Me.Section1.TabIndex = 437
        Me.Section1.Visible = False
        '
        'SectionsTBLBindingSource
        '
        Me.SectionsTBLBindingSource.DataMember = "SectionsTBL"
        Me.SectionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'SectionChk1
        '
        Me.SectionChk1.AutoSize = True
        Me.SectionChk1.Location = New System.Drawing.Point(145, 47)
        Me.SectionChk1.Name = "SectionChk1"
        Me.SectionChk1.Size = New System.Drawing.Size(71, 17)
        Me.SectionChk1.TabIndex = 446
        Me.SectionChk1.Text = "Section 1"
        Me.SectionChk1.UseVisualStyleBackColor = True
        '
        'SectionChk2
        '
        Me.SectionChk2.AutoSize = True
        Me.SectionChk2.Location = New System.Drawing.Point(145, 140)
        Me.SectionChk2.Name = "SectionChk2"
        Me.SectionChk2.Size = New System.Drawing.Size(71, 17)
        Me.SectionChk2.TabIndex = 448
        Me.SectionChk2.Text = "Section 2"
        Me.SectionChk2.UseVisualStyleBackColor = True
        '
        'SectionChk3
        '
        Me.SectionChk3.AutoSize = True
        Me.SectionChk3.Location = New System.Drawing.Point(145, 229)
        Me.SectionChk3.Name = "SectionChk3"
        Me.SectionChk3.Size = New System.Drawing.Size(71, 17)
        Me.SectionChk3.TabIndex = 447
        Me.SectionChk3.Text = "Section 3"
        Me.SectionChk3.UseVisualStyleBackColor = True
        '
        'SectionChk4
        '
        Me.SectionChk4.AutoSize = True
        Me.SectionChk4.Location = New System.Drawing.Point(145, 313)
        Me.SectionChk4.Name = "SectionChk4"
        Me.SectionChk4.Size = New System.Drawing.Size(71, 17)
        Me.SectionChk4.TabIndex = 449
        Me.SectionChk4.Text = "Section 4"
        Me.SectionChk4.UseVisualStyleBackColor = True
        '
        'KOT_OrderSectionHeadBindingNavigator
        '
        Me.KOT_OrderSectionHeadBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.KOT_OrderSectionHeadBindingNavigator.BindingSource = Me.KOT_OrderSectionHeadBindingSource
        Me.KOT_OrderSectionHeadBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.KOT_OrderSectionHeadBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.KOT_OrderSectionHeadBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.KOT_OrderSectionHeadBindingNavigatorSaveItem})
        Me.KOT_OrderSectionHeadBindingNavigator.Location = New System.Drawing.Point(535, 0)
        Me.KOT_OrderSectionHeadBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.KOT_OrderSectionHeadBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.KOT_OrderSectionHeadBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.KOT_OrderSectionHeadBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.KOT_OrderSectionHeadBindingNavigator.Name = "KOT_OrderSectionHeadBindingNavigator"
        Me.KOT_OrderSectionHeadBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.KOT_OrderSectionHeadBindingNavigator.Size = New System.Drawing.Size(446, 25)
        Me.KOT_OrderSectionHeadBindingNavigator.TabIndex = 22466
        Me.KOT_OrderSectionHeadBindingNavigator.Text = "BindingNavigator1"
        Me.KOT_OrderSectionHeadBindingNavigator.Visible = False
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
        'KOT_OrderSectionHeadBindingNavigatorSaveItem
        '
        Me.KOT_OrderSectionHeadBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.KOT_OrderSectionHeadBindingNavigatorSaveItem.Image = CType(resources.GetObject("KOT_OrderSectionHeadBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.KOT_OrderSectionHeadBindingNavigatorSaveItem.Name = "KOT_OrderSectionHeadBindingNavigatorSaveItem"
        Me.KOT_OrderSectionHeadBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.KOT_OrderSectionHeadBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FillByOrderTypeBranchLocationToolStrip
        '
        Me.FillByOrderTypeBranchLocationToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrderTypeToolStripLabel, Me.OrderTypeToolStripTextBox, Me.BranchToolStripLabel, Me.BranchToolStripTextBox, Me.LocationToolStripLabel, Me.LocationToolStripTextBox, Me.FillByOrderTypeBranchLocationToolStripButton})
        Me.FillByOrderTypeBranchLocationToolStrip.Location = New System.Drawing.Point(535, 0)
        Me.FillByOrderTypeBranchLocationToolStrip.Name = "FillByOrderTypeBranchLocationToolStrip"
        Me.FillByOrderTypeBranchLocationToolStrip.Size = New System.Drawing.Size(446, 25)
        Me.FillByOrderTypeBranchLocationToolStrip.TabIndex = 22467
        Me.FillByOrderTypeBranchLocationToolStrip.Text = "FillByOrderTypeBranchLocationToolStrip"
        Me.FillByOrderTypeBranchLocationToolStrip.Visible = False
        '
        'OrderTypeToolStripLabel
        '
        Me.OrderTypeToolStripLabel.Name = "OrderTypeToolStripLabel"
        Me.OrderTypeToolStripLabel.Size = New System.Drawing.Size(65, 22)
        Me.OrderTypeToolStripLabel.Text = "OrderType:"
        Me.OrderTypeToolStripLabel.Visible = False
        '
        'OrderTypeToolStripTextBox
        '
        Me.OrderTypeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OrderTypeToolStripTextBox.Name = "OrderTypeToolStripTextBox"
        Me.OrderTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'BranchToolStripLabel
        '
        Me.BranchToolStripLabel.Name = "BranchToolStripLabel"
        Me.BranchToolStripLabel.Size = New System.Drawing.Size(47, 22)
        Me.BranchToolStripLabel.Text = "Branch:"
        '
        'BranchToolStripTextBox
        '
        Me.BranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BranchToolStripTextBox.Name = "BranchToolStripTextBox"
        Me.BranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LocationToolStripLabel
        '
        Me.LocationToolStripLabel.Name = "LocationToolStripLabel"
        Me.LocationToolStripLabel.Size = New System.Drawing.Size(56, 22)
        Me.LocationToolStripLabel.Text = "Location:"
        '
        'LocationToolStripTextBox
        '
        Me.LocationToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LocationToolStripTextBox.Name = "LocationToolStripTextBox"
        Me.LocationToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        'FillByOrderTypeBranchLocationToolStripButton
        '
        Me.FillByOrderTypeBranchLocationToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByOrderTypeBranchLocationToolStripButton.Name = "FillByOrderTypeBranchLocationToolStripButton"
        Me.FillByOrderTypeBranchLocationToolStripButton.Size = New System.Drawing.Size(177, 19)
        Me.FillByOrderTypeBranchLocationToolStripButton.Text = "FillByOrderTypeBranchLocation"
        '
        'FillByOrderTypeBranchToolStrip
        '
        Me.FillByOrderTypeBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrderTypeToolStripLabel1, Me.OrderTypeToolStripTextBox1, Me.BranchToolStripLabel1, Me.BranchToolStripTextBox1, Me.FillByOrderTypeBranchToolStripButton})
        Me.FillByOrderTypeBranchToolStrip.Location = New System.Drawing.Point(535, 0)
        Me.FillByOrderTypeBranchToolStrip.Name = "FillByOrderTypeBranchToolStrip"
        Me.FillByOrderTypeBranchToolStrip.Size = New System.Drawing.Size(446, 25)
        Me.FillByOrderTypeBranchToolStrip.TabIndex = 22468
        Me.FillByOrderTypeBranchToolStrip.Text = "FillByOrderTypeBranchToolStrip"
        Me.FillByOrderTypeBranchToolStrip.Visible = False
        '
        'OrderTypeToolStripLabel1
        '
        Me.OrderTypeToolStripLabel1.Name = "OrderTypeToolStripLabel1"
        Me.OrderTypeToolStripLabel1.Size = New System.Drawing.Size(65, 22)
        Me.OrderTypeToolStripLabel1.Text = "OrderType:"
        '
        'OrderTypeToolStripTextBox1
        '
        Me.OrderTypeToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OrderTypeToolStripTextBox1.Name = "OrderTypeToolStripTextBox1"
        Me.OrderTypeToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'BranchToolStripLabel1
        '
        Me.BranchToolStripLabel1.Name = "BranchToolStripLabel1"
        Me.BranchToolStripLabel1.Size = New System.Drawing.Size(47, 22)
        Me.BranchToolStripLabel1.Text = "Branch:"
        '
        'BranchToolStripTextBox1
        '
        Me.BranchToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BranchToolStripTextBox1.Name = "BranchToolStripTextBox1"
        Me.BranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByOrderTypeBranchToolStripButton
        '
        Me.FillByOrderTypeBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByOrderTypeBranchToolStripButton.Name = "FillByOrderTypeBranchToolStripButton"
        Me.FillByOrderTypeBranchToolStripButton.Size = New System.Drawing.Size(131, 19)
        Me.FillByOrderTypeBranchToolStripButton.Text = "FillByOrderTypeBranch"
        '
        'KOT_OrderSectionHeadTableAdapter
        '
        Me.KOT_OrderSectionHeadTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.KOT_ItemsTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrderSectionHeadTableAdapter = Me.KOT_OrderSectionHeadTableAdapter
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
        Me.TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'FillByLedLedgerTypeToolStrip
        '
        Me.FillByLedLedgerTypeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerTypeToolStripLabel, Me.LedLedgerTypeToolStripTextBox, Me.FillByLedLedgerTypeToolStripButton})
        Me.FillByLedLedgerTypeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerTypeToolStrip.Name = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Size = New System.Drawing.Size(981, 25)
        Me.FillByLedLedgerTypeToolStrip.TabIndex = 22469
        Me.FillByLedLedgerTypeToolStrip.Text = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Visible = False
        '
        'LedLedgerTypeToolStripLabel
        '
        Me.LedLedgerTypeToolStripLabel.Name = "LedLedgerTypeToolStripLabel"
        Me.LedLedgerTypeToolStripLabel.Size = New System.Drawing.Size(90, 22)
        Me.LedLedgerTypeToolStripLabel.Text = "LedLedgerType:"
        '
        'LedLedgerTypeToolStripTextBox
        '
        Me.LedLedgerTypeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedLedgerTypeToolStripTextBox.Name = "LedLedgerTypeToolStripTextBox"
        Me.LedLedgerTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedLedgerTypeToolStripButton
        '
        Me.FillByLedLedgerTypeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerTypeToolStripButton.Name = "FillByLedLedgerTypeToolStripButton"
        Me.FillByLedLedgerTypeToolStripButton.Size = New System.Drawing.Size(119, 22)
        Me.FillByLedLedgerTypeToolStripButton.Text = "FillByLedLedgerType"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Panel2.Controls.Add(Label1)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(981, 50)
        Me.Panel2.TabIndex = 22470
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(880, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(101, 50)
        Me.Button2.TabIndex = 366
        Me.Button2.Text = "X"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'KOT_OrdersV2TableAdapter
        '
        Me.KOT_OrdersV2TableAdapter.ClearBeforeFill = True
        '
        'FillByOrderMainNOrderStatuToolStrip
        '
        Me.FillByOrderMainNOrderStatuToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrderMainNoToolStripLabel, Me.OrderMainNoToolStripTextBox, Me.OrderStatusToolStripLabel, Me.OrderStatusToolStripTextBox, Me.FillByOrderMainNOrderStatuToolStripButton})
        Me.FillByOrderMainNOrderStatuToolStrip.Location = New System.Drawing.Point(0, 50)
        Me.FillByOrderMainNOrderStatuToolStrip.Name = "FillByOrderMainNOrderStatuToolStrip"
        Me.FillByOrderMainNOrderStatuToolStrip.Size = New System.Drawing.Size(981, 25)
        Me.FillByOrderMainNOrderStatuToolStrip.TabIndex = 22471
        Me.FillByOrderMainNOrderStatuToolStrip.Text = "FillByOrderMainNOrderStatuToolStrip"
        Me.FillByOrderMainNOrderStatuToolStrip.Visible = False
        '
        'OrderMainNoToolStripLabel
        '
        Me.OrderMainNoToolStripLabel.Name = "OrderMainNoToolStripLabel"
        Me.OrderMainNoToolStripLabel.Size = New System.Drawing.Size(83, 22)
        Me.OrderMainNoToolStripLabel.Text = "OrderMainNo:"
        '
        'OrderMainNoToolStripTextBox
        '
        Me.OrderMainNoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OrderMainNoToolStripTextBox.Name = "OrderMainNoToolStripTextBox"
        Me.OrderMainNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'OrderStatusToolStripLabel
        '
        Me.OrderStatusToolStripLabel.Name = "OrderStatusToolStripLabel"
        Me.OrderStatusToolStripLabel.Size = New System.Drawing.Size(72, 22)
        Me.OrderStatusToolStripLabel.Text = "OrderStatus:"
        '
        'OrderStatusToolStripTextBox
        '
        Me.OrderStatusToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OrderStatusToolStripTextBox.Name = "OrderStatusToolStripTextBox"
        Me.OrderStatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByOrderMainNOrderStatuToolStripButton
        '
        Me.FillByOrderMainNOrderStatuToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByOrderMainNOrderStatuToolStripButton.Name = "FillByOrderMainNOrderStatuToolStripButton"
        Me.FillByOrderMainNOrderStatuToolStripButton.Size = New System.Drawing.Size(162, 22)
        Me.FillByOrderMainNOrderStatuToolStripButton.Text = "FillByOrderMainNOrderStatu"
        '
        'CategoryHeadTableAdapter
        '
        Me.CategoryHeadTableAdapter.ClearBeforeFill = True
        '
        'ItemHeadTblTableAdapter
        '
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
        '
        'KOT_ItemsTableAdapter
        '
        Me.KOT_ItemsTableAdapter.ClearBeforeFill = True
        '
        'SectionsTBLTableAdapter
        '
        Me.SectionsTBLTableAdapter.ClearBeforeFill = True
        '
        'FillByFillByOrderMainNoStatusBranchToolStrip
        '
        Me.FillByFillByOrderMainNoStatusBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrderMainNoToolStripLabel1, Me.OrderMainNoToolStripTextBox1, Me.StatusToolStripLabel, Me.StatusToolStripTextBox, Me.BranchToolStripLabel2, Me.BranchToolStripTextBox2, Me.FillByFillByOrderMainNoStatusBranchToolStripButton})
        Me.FillByFillByOrderMainNoStatusBranchToolStrip.Location = New System.Drawing.Point(0, 50)
        Me.FillByFillByOrderMainNoStatusBranchToolStrip.Name = "FillByFillByOrderMainNoStatusBranchToolStrip"
        Me.FillByFillByOrderMainNoStatusBranchToolStrip.Size = New System.Drawing.Size(981, 25)
        Me.FillByFillByOrderMainNoStatusBranchToolStrip.TabIndex = 22472
        Me.FillByFillByOrderMainNoStatusBranchToolStrip.Text = "FillByFillByOrderMainNoStatusBranchToolStrip"
        Me.FillByFillByOrderMainNoStatusBranchToolStrip.Visible = False
        '
        'OrderMainNoToolStripLabel1
        '
        Me.OrderMainNoToolStripLabel1.Name = "OrderMainNoToolStripLabel1"
        Me.OrderMainNoToolStripLabel1.Size = New System.Drawing.Size(83, 22)
        Me.OrderMainNoToolStripLabel1.Text = "OrderMainNo:"
        '
        'OrderMainNoToolStripTextBox1
        '
        Me.OrderMainNoToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OrderMainNoToolStripTextBox1.Name = "OrderMainNoToolStripTextBox1"
        Me.OrderMainNoToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'StatusToolStripLabel
        '
        Me.StatusToolStripLabel.Name = "StatusToolStripLabel"
        Me.StatusToolStripLabel.Size = New System.Drawing.Size(42, 22)
        Me.StatusToolStripLabel.Text = "Status:"
        '
        'StatusToolStripTextBox
        '
        Me.StatusToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatusToolStripTextBox.Name = "StatusToolStripTextBox"
        Me.StatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'BranchToolStripLabel2
        '
        Me.BranchToolStripLabel2.Name = "BranchToolStripLabel2"
        Me.BranchToolStripLabel2.Size = New System.Drawing.Size(47, 22)
        Me.BranchToolStripLabel2.Text = "Branch:"
        '
        'BranchToolStripTextBox2
        '
        Me.BranchToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BranchToolStripTextBox2.Name = "BranchToolStripTextBox2"
        Me.BranchToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'FillByFillByOrderMainNoStatusBranchToolStripButton
        '
        Me.FillByFillByOrderMainNoStatusBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByFillByOrderMainNoStatusBranchToolStripButton.Name = "FillByFillByOrderMainNoStatusBranchToolStripButton"
        Me.FillByFillByOrderMainNoStatusBranchToolStripButton.Size = New System.Drawing.Size(209, 22)
        Me.FillByFillByOrderMainNoStatusBranchToolStripButton.Text = "FillByFillByOrderMainNoStatusBranch"
        '
        'FillByFillByOrderNoStatusBranchToolStrip
        '
        Me.FillByFillByOrderNoStatusBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrderNoToolStripLabel, Me.OrderNoToolStripTextBox, Me.StatusToolStripLabel1, Me.StatusToolStripTextBox1, Me.BranchToolStripLabel3, Me.BranchToolStripTextBox3, Me.FillByFillByOrderNoStatusBranchToolStripButton})
        Me.FillByFillByOrderNoStatusBranchToolStrip.Location = New System.Drawing.Point(0, 50)
        Me.FillByFillByOrderNoStatusBranchToolStrip.Name = "FillByFillByOrderNoStatusBranchToolStrip"
        Me.FillByFillByOrderNoStatusBranchToolStrip.Size = New System.Drawing.Size(981, 25)
        Me.FillByFillByOrderNoStatusBranchToolStrip.TabIndex = 22473
        Me.FillByFillByOrderNoStatusBranchToolStrip.Text = "FillByFillByOrderNoStatusBranchToolStrip"
        Me.FillByFillByOrderNoStatusBranchToolStrip.Visible = False
        '
        'OrderNoToolStripLabel
        '
        Me.OrderNoToolStripLabel.Name = "OrderNoToolStripLabel"
        Me.OrderNoToolStripLabel.Size = New System.Drawing.Size(56, 22)
        Me.OrderNoToolStripLabel.Text = "OrderNo:"
        '
        'OrderNoToolStripTextBox
        '
        Me.OrderNoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OrderNoToolStripTextBox.Name = "OrderNoToolStripTextBox"
        Me.OrderNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'StatusToolStripLabel1
        '
        Me.StatusToolStripLabel1.Name = "StatusToolStripLabel1"
        Me.StatusToolStripLabel1.Size = New System.Drawing.Size(42, 22)
        Me.StatusToolStripLabel1.Text = "Status:"
        '
        'StatusToolStripTextBox1
        '
        Me.StatusToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatusToolStripTextBox1.Name = "StatusToolStripTextBox1"
        Me.StatusToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'BranchToolStripLabel3
        '
        Me.BranchToolStripLabel3.Name = "BranchToolStripLabel3"
        Me.BranchToolStripLabel3.Size = New System.Drawing.Size(47, 22)
        Me.BranchToolStripLabel3.Text = "Branch:"
        '
        'BranchToolStripTextBox3
        '
        Me.BranchToolStripTextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BranchToolStripTextBox3.Name = "BranchToolStripTextBox3"
        Me.BranchToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        '
        'FillByFillByOrderNoStatusBranchToolStripButton
        '
        Me.FillByFillByOrderNoStatusBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByFillByOrderNoStatusBranchToolStripButton.Name = "FillByFillByOrderNoStatusBranchToolStripButton"
        Me.FillByFillByOrderNoStatusBranchToolStripButton.Size = New System.Drawing.Size(182, 22)
        Me.FillByFillByOrderNoStatusBranchToolStripButton.Text = "FillByFillByOrderNoStatusBranch"
        '
        'ItemHeadTblDataGridView
        '
        Me.ItemHeadTblDataGridView.AllowUserToAddRows = False
        Me.ItemHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.ItemHeadTblDataGridView.AutoGenerateColumns = False
        Me.ItemHeadTblDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ItemHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ItemHeadTblDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewImageColumn2, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.ItemBatchStatus, Me.ItemWarranty, Me.ItemCountryOfOrigin, Me.ItemSection, Me.ItemServiceReminder, Me.ItemServiceRemindDays, Me.ItemDueTittle, Me.PriceList01, Me.PriceList02, Me.PriceList03, Me.PriceList04, Me.PriceList05, Me.ItemAddons, Me.ItemSupplier, Me.ItemRebatePer, Me.ItemLastCost, Me.ItemAverageCost, Me.ItemLandingCost})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ItemHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle16
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(493, 157)
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        Me.ItemHeadTblDataGridView.ReadOnly = True
        Me.ItemHeadTblDataGridView.RowHeadersVisible = False
        Me.ItemHeadTblDataGridView.RowHeadersWidth = 51
        Me.ItemHeadTblDataGridView.RowTemplate.Height = 35
        Me.ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(340, 141)
        Me.ItemHeadTblDataGridView.TabIndex = 22485
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "ItemID"
        Me.DataGridViewTextBoxColumn83.HeaderText = "ItemID"
        Me.DataGridViewTextBoxColumn83.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        Me.DataGridViewTextBoxColumn83.Visible = False
        Me.DataGridViewTextBoxColumn83.Width = 6
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn84.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn84.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "ItemNameOthLang"
        Me.DataGridViewTextBoxColumn85.HeaderText = "Def Language"
        Me.DataGridViewTextBoxColumn85.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        Me.DataGridViewTextBoxColumn85.Visible = False
        Me.DataGridViewTextBoxColumn85.Width = 150
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn86.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn86.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        Me.DataGridViewTextBoxColumn86.Visible = False
        Me.DataGridViewTextBoxColumn86.Width = 125
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "ItemBarcode"
        Me.DataGridViewTextBoxColumn87.HeaderText = "Barcode"
        Me.DataGridViewTextBoxColumn87.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.ReadOnly = True
        Me.DataGridViewTextBoxColumn87.Visible = False
        Me.DataGridViewTextBoxColumn87.Width = 125
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "ItemMode"
        Me.DataGridViewTextBoxColumn88.HeaderText = "Mode"
        Me.DataGridViewTextBoxColumn88.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.ReadOnly = True
        Me.DataGridViewTextBoxColumn88.Visible = False
        Me.DataGridViewTextBoxColumn88.Width = 125
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "ItemUnit"
        Me.DataGridViewTextBoxColumn89.HeaderText = "ItemUnit"
        Me.DataGridViewTextBoxColumn89.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.ReadOnly = True
        Me.DataGridViewTextBoxColumn89.Visible = False
        Me.DataGridViewTextBoxColumn89.Width = 125
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "ItemUnitConv"
        Me.DataGridViewTextBoxColumn90.HeaderText = "ItemUnitConv"
        Me.DataGridViewTextBoxColumn90.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.ReadOnly = True
        Me.DataGridViewTextBoxColumn90.Visible = False
        Me.DataGridViewTextBoxColumn90.Width = 125
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "ItemCategory"
        Me.DataGridViewTextBoxColumn91.HeaderText = "ItemCategory"
        Me.DataGridViewTextBoxColumn91.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.ReadOnly = True
        Me.DataGridViewTextBoxColumn91.Visible = False
        Me.DataGridViewTextBoxColumn91.Width = 125
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "ItemManufacturer"
        Me.DataGridViewTextBoxColumn92.HeaderText = "ItemManufacturer"
        Me.DataGridViewTextBoxColumn92.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.ReadOnly = True
        Me.DataGridViewTextBoxColumn92.Visible = False
        Me.DataGridViewTextBoxColumn92.Width = 125
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "ItemRack"
        Me.DataGridViewTextBoxColumn93.HeaderText = "ItemRack"
        Me.DataGridViewTextBoxColumn93.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.ReadOnly = True
        Me.DataGridViewTextBoxColumn93.Visible = False
        Me.DataGridViewTextBoxColumn93.Width = 125
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "ItemCostRate"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = "0"
        Me.DataGridViewTextBoxColumn94.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn94.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn94.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.ReadOnly = True
        Me.DataGridViewTextBoxColumn94.Visible = False
        Me.DataGridViewTextBoxColumn94.Width = 70
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "ItemSaleRate"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = "0"
        Me.DataGridViewTextBoxColumn95.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn95.HeaderText = "Retail"
        Me.DataGridViewTextBoxColumn95.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.ReadOnly = True
        Me.DataGridViewTextBoxColumn95.Width = 70
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "ItemWholesaleRate"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = "0"
        Me.DataGridViewTextBoxColumn96.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn96.HeaderText = "Wholesale"
        Me.DataGridViewTextBoxColumn96.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.ReadOnly = True
        Me.DataGridViewTextBoxColumn96.Visible = False
        Me.DataGridViewTextBoxColumn96.Width = 70
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "ItemMRPRate"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = "0"
        Me.DataGridViewTextBoxColumn97.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn97.HeaderText = "MRP"
        Me.DataGridViewTextBoxColumn97.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.ReadOnly = True
        Me.DataGridViewTextBoxColumn97.Visible = False
        Me.DataGridViewTextBoxColumn97.Width = 70
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "ItemTAXClass"
        DataGridViewCellStyle2.NullValue = "0"
        Me.DataGridViewTextBoxColumn98.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn98.HeaderText = "ItemTAXClass"
        Me.DataGridViewTextBoxColumn98.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.ReadOnly = True
        Me.DataGridViewTextBoxColumn98.Visible = False
        Me.DataGridViewTextBoxColumn98.Width = 125
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "ItemTotalVatPer"
        DataGridViewCellStyle3.NullValue = "0"
        Me.DataGridViewTextBoxColumn99.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn99.HeaderText = "ItemTotalVatPer"
        Me.DataGridViewTextBoxColumn99.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.ReadOnly = True
        Me.DataGridViewTextBoxColumn99.Visible = False
        Me.DataGridViewTextBoxColumn99.Width = 125
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "ItemPurchaseVatPer"
        DataGridViewCellStyle4.NullValue = "0"
        Me.DataGridViewTextBoxColumn100.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn100.HeaderText = "ItemPurchaseVatPer"
        Me.DataGridViewTextBoxColumn100.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.ReadOnly = True
        Me.DataGridViewTextBoxColumn100.Visible = False
        Me.DataGridViewTextBoxColumn100.Width = 125
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "ItemSalesVatPer"
        DataGridViewCellStyle5.NullValue = "0"
        Me.DataGridViewTextBoxColumn101.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn101.HeaderText = "ItemSalesVatPer"
        Me.DataGridViewTextBoxColumn101.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.ReadOnly = True
        Me.DataGridViewTextBoxColumn101.Visible = False
        Me.DataGridViewTextBoxColumn101.Width = 125
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "ItemSGSTPer"
        DataGridViewCellStyle7.NullValue = "0"
        Me.DataGridViewTextBoxColumn102.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn102.HeaderText = "ItemSGSTPer"
        Me.DataGridViewTextBoxColumn102.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.ReadOnly = True
        Me.DataGridViewTextBoxColumn102.Visible = False
        Me.DataGridViewTextBoxColumn102.Width = 125
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "ItemCGSTPer"
        DataGridViewCellStyle8.NullValue = "0"
        Me.DataGridViewTextBoxColumn103.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn103.HeaderText = "ItemCGSTPer"
        Me.DataGridViewTextBoxColumn103.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.ReadOnly = True
        Me.DataGridViewTextBoxColumn103.Visible = False
        Me.DataGridViewTextBoxColumn103.Width = 125
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "ItemIGSTPer"
        DataGridViewCellStyle13.NullValue = "0"
        Me.DataGridViewTextBoxColumn104.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn104.HeaderText = "ItemIGSTPer"
        Me.DataGridViewTextBoxColumn104.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.ReadOnly = True
        Me.DataGridViewTextBoxColumn104.Visible = False
        Me.DataGridViewTextBoxColumn104.Width = 125
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "ItemCESSPer"
        DataGridViewCellStyle14.NullValue = "0"
        Me.DataGridViewTextBoxColumn105.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn105.HeaderText = "ItemCESSPer"
        Me.DataGridViewTextBoxColumn105.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.ReadOnly = True
        Me.DataGridViewTextBoxColumn105.Visible = False
        Me.DataGridViewTextBoxColumn105.Width = 125
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.DataPropertyName = "ItemImage"
        Me.DataGridViewImageColumn2.HeaderText = "ItemImage"
        Me.DataGridViewImageColumn2.MinimumWidth = 6
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Visible = False
        Me.DataGridViewImageColumn2.Width = 125
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "ItemDescription"
        Me.DataGridViewTextBoxColumn106.HeaderText = "ItemDescription"
        Me.DataGridViewTextBoxColumn106.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.ReadOnly = True
        Me.DataGridViewTextBoxColumn106.Visible = False
        Me.DataGridViewTextBoxColumn106.Width = 125
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "ItemReOrderLevel"
        DataGridViewCellStyle17.NullValue = "0"
        Me.DataGridViewTextBoxColumn107.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn107.HeaderText = "ItemReOrderLevel"
        Me.DataGridViewTextBoxColumn107.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.ReadOnly = True
        Me.DataGridViewTextBoxColumn107.Visible = False
        Me.DataGridViewTextBoxColumn107.Width = 125
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "ItemDeActive"
        Me.DataGridViewTextBoxColumn108.HeaderText = "ItemDeActive"
        Me.DataGridViewTextBoxColumn108.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.ReadOnly = True
        Me.DataGridViewTextBoxColumn108.Visible = False
        Me.DataGridViewTextBoxColumn108.Width = 125
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "ItemDiscountPer"
        Me.DataGridViewTextBoxColumn109.HeaderText = "ItemDiscountPer"
        Me.DataGridViewTextBoxColumn109.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.ReadOnly = True
        Me.DataGridViewTextBoxColumn109.Visible = False
        Me.DataGridViewTextBoxColumn109.Width = 125
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "ItemFollowUp"
        DataGridViewCellStyle15.NullValue = "0"
        Me.DataGridViewTextBoxColumn110.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn110.HeaderText = "ItemFollowUp"
        Me.DataGridViewTextBoxColumn110.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.ReadOnly = True
        Me.DataGridViewTextBoxColumn110.Visible = False
        Me.DataGridViewTextBoxColumn110.Width = 125
        '
        'ItemBatchStatus
        '
        Me.ItemBatchStatus.DataPropertyName = "ItemBatchStatus"
        Me.ItemBatchStatus.HeaderText = "ItemBatchStatus"
        Me.ItemBatchStatus.MinimumWidth = 6
        Me.ItemBatchStatus.Name = "ItemBatchStatus"
        Me.ItemBatchStatus.ReadOnly = True
        Me.ItemBatchStatus.Visible = False
        Me.ItemBatchStatus.Width = 125
        '
        'ItemWarranty
        '
        Me.ItemWarranty.DataPropertyName = "ItemWarranty"
        Me.ItemWarranty.HeaderText = "ItemWarranty"
        Me.ItemWarranty.MinimumWidth = 6
        Me.ItemWarranty.Name = "ItemWarranty"
        Me.ItemWarranty.ReadOnly = True
        Me.ItemWarranty.Visible = False
        Me.ItemWarranty.Width = 125
        '
        'ItemCountryOfOrigin
        '
        Me.ItemCountryOfOrigin.DataPropertyName = "ItemCountryOfOrigin"
        Me.ItemCountryOfOrigin.HeaderText = "ItemCountryOfOrigin"
        Me.ItemCountryOfOrigin.MinimumWidth = 6
        Me.ItemCountryOfOrigin.Name = "ItemCountryOfOrigin"
        Me.ItemCountryOfOrigin.ReadOnly = True
        Me.ItemCountryOfOrigin.Visible = False
        Me.ItemCountryOfOrigin.Width = 125
        '
        'ItemSection
        '
        Me.ItemSection.DataPropertyName = "ItemSection"
        Me.ItemSection.HeaderText = "ItemSection"
        Me.ItemSection.Name = "ItemSection"
        Me.ItemSection.ReadOnly = True
        Me.ItemSection.Visible = False
        '
        'ItemServiceReminder
        '
        Me.ItemServiceReminder.DataPropertyName = "ItemServiceReminder"
        Me.ItemServiceReminder.HeaderText = "ItemServiceReminder"
        Me.ItemServiceReminder.Name = "ItemServiceReminder"
        Me.ItemServiceReminder.ReadOnly = True
        Me.ItemServiceReminder.Visible = False
        '
        'ItemServiceRemindDays
        '
        Me.ItemServiceRemindDays.DataPropertyName = "ItemServiceRemindDays"
        Me.ItemServiceRemindDays.HeaderText = "ItemServiceRemindDays"
        Me.ItemServiceRemindDays.Name = "ItemServiceRemindDays"
        Me.ItemServiceRemindDays.ReadOnly = True
        Me.ItemServiceRemindDays.Visible = False
        '
        'ItemDueTittle
        '
        Me.ItemDueTittle.DataPropertyName = "ItemDueTittle"
        Me.ItemDueTittle.HeaderText = "ItemDueTittle"
        Me.ItemDueTittle.Name = "ItemDueTittle"
        Me.ItemDueTittle.ReadOnly = True
        Me.ItemDueTittle.Visible = False
        '
        'PriceList01
        '
        Me.PriceList01.DataPropertyName = "PriceList01"
        Me.PriceList01.HeaderText = "PriceList01"
        Me.PriceList01.Name = "PriceList01"
        Me.PriceList01.ReadOnly = True
        Me.PriceList01.Visible = False
        '
        'PriceList02
        '
        Me.PriceList02.DataPropertyName = "PriceList02"
        Me.PriceList02.HeaderText = "PriceList02"
        Me.PriceList02.Name = "PriceList02"
        Me.PriceList02.ReadOnly = True
        Me.PriceList02.Visible = False
        '
        'PriceList03
        '
        Me.PriceList03.DataPropertyName = "PriceList03"
        Me.PriceList03.HeaderText = "PriceList03"
        Me.PriceList03.Name = "PriceList03"
        Me.PriceList03.ReadOnly = True
        Me.PriceList03.Visible = False
        '
        'PriceList04
        '
        Me.PriceList04.DataPropertyName = "PriceList04"
        Me.PriceList04.HeaderText = "PriceList04"
        Me.PriceList04.Name = "PriceList04"
        Me.PriceList04.ReadOnly = True
        Me.PriceList04.Visible = False
        '
        'PriceList05
        '
        Me.PriceList05.DataPropertyName = "PriceList05"
        Me.PriceList05.HeaderText = "PriceList05"
        Me.PriceList05.Name = "PriceList05"
        Me.PriceList05.ReadOnly = True
        Me.PriceList05.Visible = False
        '
        'ItemAddons
        '
        Me.ItemAddons.DataPropertyName = "ItemAddons"
        Me.ItemAddons.HeaderText = "ItemAddons"
        Me.ItemAddons.Name = "ItemAddons"
        Me.ItemAddons.ReadOnly = True
        Me.ItemAddons.Visible = False
        '
        'ItemSupplier
        '
        Me.ItemSupplier.DataPropertyName = "ItemSupplier"
        Me.ItemSupplier.HeaderText = "ItemSupplier"
        Me.ItemSupplier.Name = "ItemSupplier"
        Me.ItemSupplier.ReadOnly = True
        Me.ItemSupplier.Visible = False
        '
        'ItemRebatePer
        '
        Me.ItemRebatePer.DataPropertyName = "ItemRebatePer"
        Me.ItemRebatePer.HeaderText = "ItemRebatePer"
        Me.ItemRebatePer.Name = "ItemRebatePer"
        Me.ItemRebatePer.ReadOnly = True
        Me.ItemRebatePer.Visible = False
        '
        'ItemLastCost
        '
        Me.ItemLastCost.DataPropertyName = "ItemLastCost"
        Me.ItemLastCost.HeaderText = "ItemLastCost"
        Me.ItemLastCost.Name = "ItemLastCost"
        Me.ItemLastCost.ReadOnly = True
        Me.ItemLastCost.Visible = False
        '
        'ItemAverageCost
        '
        Me.ItemAverageCost.DataPropertyName = "ItemAverageCost"
        Me.ItemAverageCost.HeaderText = "ItemAverageCost"
        Me.ItemAverageCost.Name = "ItemAverageCost"
        Me.ItemAverageCost.ReadOnly = True
        Me.ItemAverageCost.Visible = False
        '
        'ItemLandingCost
        '
        Me.ItemLandingCost.DataPropertyName = "ItemLandingCost"
        Me.ItemLandingCost.HeaderText = "ItemLandingCost"
        Me.ItemLandingCost.Name = "ItemLandingCost"
        Me.ItemLandingCost.ReadOnly = True
        Me.ItemLandingCost.Visible = False
        '
        'ordernumbtxt
        '
        Me.ordernumbtxt.Location = New System.Drawing.Point(493, 329)
        Me.ordernumbtxt.Name = "ordernumbtxt"
        Me.ordernumbtxt.Size = New System.Drawing.Size(100, 20)
        Me.ordernumbtxt.TabIndex = 22489
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "SN"
        Me.DataGridViewTextBoxColumn26.HeaderText = "SN"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Dateandtime"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Dateandtime"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Visible = False
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "OrderNo"
        Me.DataGridViewTextBoxColumn29.HeaderText = "OrderNo"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "OrderMainNo"
        Me.DataGridViewTextBoxColumn30.HeaderText = "OrderMainNo"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Waiter"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Waiter"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Branch"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "OrderType"
        Me.DataGridViewTextBoxColumn31.HeaderText = "OrderType"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Location"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Visible = False
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Idendifier"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Idendifier"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Visible = False
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Visible = False
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "ItemCode"
        Me.DataGridViewTextBoxColumn36.HeaderText = "ItemCode"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Visible = False
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Item"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Barcode"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Barcode"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Visible = False
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Category"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Visible = False
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Section"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Section"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Visible = False
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Addons"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Addons"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Visible = False
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Qty"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Width = 50
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Unit"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Visible = False
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Rate"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Width = 80
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "VatPercentage"
        Me.DataGridViewTextBoxColumn45.HeaderText = "VatPercentage"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Visible = False
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Total"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Width = 80
        '
        'UserNM
        '
        Me.UserNM.DataPropertyName = "UserNM"
        Me.UserNM.HeaderText = "UserNM"
        Me.UserNM.Name = "UserNM"
        Me.UserNM.ReadOnly = True
        Me.UserNM.Visible = False
        '
        'Customer
        '
        Me.Customer.DataPropertyName = "Customer"
        Me.Customer.HeaderText = "Customer"
        Me.Customer.Name = "Customer"
        Me.Customer.ReadOnly = True
        Me.Customer.Visible = False
        '
        'Address
        '
        Me.Address.DataPropertyName = "Address"
        Me.Address.HeaderText = "Address"
        Me.Address.Name = "Address"
        Me.Address.ReadOnly = True
        Me.Address.Visible = False
        '
        'Note
        '
        Me.Note.DataPropertyName = "Note"
        Me.Note.HeaderText = "Note"
        Me.Note.Name = "Note"
        Me.Note.ReadOnly = True
        Me.Note.Visible = False
        '
        'KOT_OrderTaking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(981, 850)
        Me.Controls.Add(Me.FillByFillByOrderNoStatusBranchToolStrip)
        Me.Controls.Add(Me.FillByFillByOrderMainNoStatusBranchToolStrip)
        Me.Controls.Add(Me.FillByOrderMainNOrderStatuToolStrip)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.FillByLedLedgerTypeToolStrip)
        Me.Controls.Add(Me.KOT_OrderSectionHeadBindingNavigator)
        Me.Controls.Add(Me.FillByOrderTypeBranchLocationToolStrip)
        Me.Controls.Add(Me.FillByOrderTypeBranchToolStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "KOT_OrderTaking"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KOT_OrderTaking"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.DataTab.ResumeLayout(False)
        Me.DataTab.PerformLayout()
        CType(Me.KOT_OrderSectionHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KOT_OrderSectionHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DineInTab.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ProcessingTab.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.GetStartTab.ResumeLayout(False)
        CType(Me.KOT_ItemsDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KOT_ItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KOT_OrdersV2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KOT_OrdersV2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrderingTab.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.CategoryHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KOT_ItemsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KOTtab.ResumeLayout(False)
        Me.HomeTab.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.SettingsTab.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.KotSettingsTab.ResumeLayout(False)
        Me.KotSettingsTab.PerformLayout()
        CType(Me.SectionsTBLBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionsTBLBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionsTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KOT_OrderSectionHeadBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KOT_OrderSectionHeadBindingNavigator.ResumeLayout(False)
        Me.KOT_OrderSectionHeadBindingNavigator.PerformLayout()
        Me.FillByOrderTypeBranchLocationToolStrip.ResumeLayout(False)
        Me.FillByOrderTypeBranchLocationToolStrip.PerformLayout()
        Me.FillByOrderTypeBranchToolStrip.ResumeLayout(False)
        Me.FillByOrderTypeBranchToolStrip.PerformLayout()
        Me.FillByLedLedgerTypeToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerTypeToolStrip.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.FillByOrderMainNOrderStatuToolStrip.ResumeLayout(False)
        Me.FillByOrderMainNOrderStatuToolStrip.PerformLayout()
        Me.FillByFillByOrderMainNoStatusBranchToolStrip.ResumeLayout(False)
        Me.FillByFillByOrderMainNoStatusBranchToolStrip.PerformLayout()
        Me.FillByFillByOrderNoStatusBranchToolStrip.ResumeLayout(False)
        Me.FillByFillByOrderNoStatusBranchToolStrip.PerformLayout()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
