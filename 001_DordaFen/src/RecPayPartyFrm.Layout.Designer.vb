Partial Class RecPayPartyFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents LedgerMainTBLDataGridView1 As DataGridView
    Friend WithEvents LedgerUnderTextBox2 As TextBox
    Friend WithEvents LedLedgerTypeTextBox2 As TextBox
    Friend WithEvents PrintModeTextBox As TextBox
    Friend WithEvents SaveBtnn As Button
    Friend WithEvents TimePicker As DateTimePicker
    Friend WithEvents Button13 As Button
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents LedBranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedgerHeadTblBindingSource2 As BindingSource
    Friend WithEvents LedLedgerNameToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedLedgerNameToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents LedVoucherType2ToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedVoucherType3ToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedVoucherTypeToolStripTextBox As ToolStripTextBox
    Friend WithEvents MOPClosBtn As Button
    Friend WithEvents BottomBar As FlowLayoutPanel
    Friend WithEvents Panel4 As Panel

    'Layout written from the declared fields and the code that reads them (no designer copy survives).
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.VoucherSettingTBLBindingSource = New BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFenDBDataSet()
        Me.LedgerHeadTblBindingSource1 = New BindingSource(Me.components)
        Me.LedgerHeadTblBindingSource = New BindingSource(Me.components)
        Me.DeleteInv = New Button()
        Me.LedgerVoucherTBLBindingSource1 = New BindingSource(Me.components)
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.FormStrip = New Panel()
        Me.AttachDocBtn = New Button()
        Me.Button10 = New Button()
        Me.Button9 = New Button()
        Me.RefreshBtn = New Button()
        Me.SaveBtn2 = New Button()
        Me.MenuBtn = New Button()
        Me.VcNote = New Label()
        Me.Button4 = New Button()
        Me.TittleHead = New Label()
        Me.BillAmountNet = New Label()
        Me.Timer1 = New Timer(Me.components)
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.AddBtn = New Button()
        Me.Panel1 = New Panel()
        Me.LoadBtn = New Button()
        Me.VcNoTxt = New TextBox()
        Me.MoveBackBtn = New Button()
        Me.MoveForwordBtn = New Button()
        Me.Alter = New CheckBox()
        Me.ChqNoTxt = New TextBox()
        Me.PostingDate = New DateTimePicker()
        Me.VCDate = New DateTimePicker()
        Me.Label2 = New Label()
        Me.LedgerVoucherTBLDataGridView = New DataGridView()
        Me.LedgerVoucherTBLBindingSource = New BindingSource(Me.components)
        Me.LedgerVoucherTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerVoucherTBLBindingNavigator = New BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New ToolStripButton()
        Me.BindingNavigatorCountItem = New ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New ToolStripButton()
        Me.BindingNavigatorSeparator = New ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New ToolStripButton()
        Me.BindingNavigatorSeparator2 = New ToolStripSeparator()
        Me.LedgerVoucherTBLBindingNavigatorSaveItem = New ToolStripButton()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ItemSearchModeComboBox = New ComboBox()
        Me.LedgerHeadTblDataGridView = New DataGridView()
        Me.SearchText2 = New TextBox()
        Me.UsrPrmissBindingSource = New BindingSource(Me.components)
        Me.UsrPrmissTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter()
        Me.UsrPrmissDataGridView = New DataGridView()
        Me.DataGridViewTextBoxColumn121 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn122 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New DataGridViewTextBoxColumn()
        Me.GroupBox2 = New GroupBox()
        Me.DataGridView3 = New DataGridView()
        Me.VoucherTypeLabel1 = New Label()
        Me.SupOrCus = New TextBox()
        Me.TempVcno = New TextBox()
        Me.VoucherSettingTBLDataGridView = New DataGridView()
        Me.ClickCount = New Label()
        Me.ProjectRefLbl = New TextBox()
        Me.LedgerMainTBLDataGridView = New DataGridView()
        Me.ActLBL = New Label()
        Me.LedVoucherType4ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType5ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType5ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.AllNonSettledToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedLedgerType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerUnder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BVSettleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BVSettleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BVSettleTableAdapter()
        Me.BVSettleDataGridView = New System.Windows.Forms.DataGridView()
        Me.FillByAllToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherTypeToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherTypeToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType2ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType2ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType3ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType3ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType4ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType4ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType5ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType5ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByAllToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByAllToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherTypeToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherTypeToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType2ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType2ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType3ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType3ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType4ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType4ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType5ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType5ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType6ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType6ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType7ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType7ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByAllToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NarrationTxt = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LedBalanceAmtTextBox = New System.Windows.Forms.TextBox()
        Me.PartialTxt = New System.Windows.Forms.TextBox()
        Me.BtnSettle = New System.Windows.Forms.Button()
        Me.SettledColor = New System.Windows.Forms.Label()
        Me.nonsettledcolor = New System.Windows.Forms.Label()
        Me.billloadtimer = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridViewTextBoxColumn170 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn171 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn172 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn173 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn174 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.Accounts = New System.Windows.Forms.ComboBox()
        Me.CellNoTxt = New System.Windows.Forms.Label()
        Me.ReferTxt = New System.Windows.Forms.TextBox()
        Me.ChqDtTXT = New System.Windows.Forms.TextBox()
        Me.AcTxt = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LedStatementLockStatusTextBox = New System.Windows.Forms.TextBox()
        Me.LedStatementLockDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.loadclktimer = New System.Windows.Forms.Timer(Me.components)
        Me.VCActivity = New Button()
        Me.SettledTot = New TextBox()
        Me.Outstanding2LBL = New System.Windows.Forms.Label()
        Me.DetailsChk = New System.Windows.Forms.CheckBox()
        Me.LedLedgerNameToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherTypeToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType2ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType3ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType4ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType5ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType6ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType7ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedStatusToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedgerMainTBLDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.LedgerUnderTextBox2 = New System.Windows.Forms.TextBox()
        Me.LedLedgerTypeTextBox2 = New System.Windows.Forms.TextBox()
        Me.PrintModeTextBox = New System.Windows.Forms.TextBox()
        Me.SaveBtnn = New System.Windows.Forms.Button()
        Me.TimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.LedBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedgerHeadTblBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedLedgerNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedLedgerNameToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType3ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MOPClosBtn = New System.Windows.Forms.Button()
        Me.BottomBar = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSinSno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New DataGridViewTextBoxColumn()
        Me.LedSingGrandTotal = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn205 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn206 = New DataGridViewTextBoxColumn()
        Me.LedSingGroupLed2 = New DataGridViewTextBoxColumn()
        Me.LedSingUnderLed2 = New DataGridViewTextBoxColumn()
        Me.LedSingChqNo = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn207 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn208 = New DataGridViewTextBoxColumn()
        Me.LedSingProjectRef = New DataGridViewTextBoxColumn()
        Me.LedTAXCatShortNo = New DataGridViewTextBoxColumn()
        Me.LedSinEmployee = New DataGridViewTextBoxColumn()
        Me.LedSinAct = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn145 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn147 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn149 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn150 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn151 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn152 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn153 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn154 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn155 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn157 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn158 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn159 = New DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn160 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn161 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn162 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn163 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn164 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn165 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn166 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn167 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn168 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn169 = New DataGridViewTextBoxColumn()
        Me.SettledVoucher = New DataGridViewTextBoxColumn()
        Me.SettledVoucherNo = New DataGridViewTextBoxColumn()
        Me.Paid = New DataGridViewButtonColumn()
        Me.Partially = New DataGridViewButtonColumn()
        Me.Delete = New DataGridViewButtonColumn()
        Me.LedgerMainTBLDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.LedgerUnderTextBox2 = New System.Windows.Forms.TextBox()
        Me.LedLedgerTypeTextBox2 = New System.Windows.Forms.TextBox()
        Me.PrintModeTextBox = New System.Windows.Forms.TextBox()
        Me.SaveBtnn = New System.Windows.Forms.Button()
        Me.TimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.LedBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedgerHeadTblBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedLedgerNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedLedgerNameToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType3ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MOPClosBtn = New System.Windows.Forms.Button()
        Me.BottomBar = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrPrmissDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BVSettleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BVSettleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        Me.LedgerHeadTblBindingSource2.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource2.DataSource = Me.DordaFenDBDataSet
        Me.LedgerVoucherTBLBindingSource.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.LedgerVoucherTBLBindingSource1.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        Me.UsrPrmissBindingSource.DataMember = "UsrPrmiss"
        Me.UsrPrmissBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.BVSettleBindingSource.DataMember = "BVSettle"
        Me.BVSettleBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'LedgerVoucherTBLDataGridView
        Me.LedgerVoucherTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerVoucherTBLDataGridView.AutoGenerateColumns = False
        Dim LedgerVoucherTBLDataGridViewLedSinID As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerVoucherTBLDataGridViewLedSinID.DataPropertyName = "LedSinID"
        LedgerVoucherTBLDataGridViewLedSinID.HeaderText = "ID"
        LedgerVoucherTBLDataGridViewLedSinID.Name = "LedgerVoucherTBLDataGridViewLedSinID"
        Dim LedgerVoucherTBLDataGridViewLedSinVoucherName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerVoucherTBLDataGridViewLedSinVoucherName.DataPropertyName = "LedSinVoucherName"
        LedgerVoucherTBLDataGridViewLedSinVoucherName.HeaderText = "Voucher"
        LedgerVoucherTBLDataGridViewLedSinVoucherName.Name = "LedgerVoucherTBLDataGridViewLedSinVoucherName"
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Voucher Type"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LedSinBranch"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Voucher No"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Posting Date"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.LedSinSno.DataPropertyName = "LedSinSno"
        Me.LedSinSno.HeaderText = "Sl No"
        Me.LedSinSno.Name = "LedSinSno"
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LedSinCreditLedger"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Credit Ledger"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LedSinDebitLedger"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Debit Ledger"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LedSinGroup"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Group"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LedSinUnder"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Under"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedSinNarration"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Narration"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.LedSingGrandTotal.DataPropertyName = "LedSingGrandTotal"
        Me.LedSingGrandTotal.HeaderText = "Gross"
        Me.LedSingGrandTotal.Name = "LedSingGrandTotal"
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LedSingTaxPer"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Tax %"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LedSingTaxAmount"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Tax"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LedSinAmount"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn205.DataPropertyName = "LedSinInwords"
        Me.DataGridViewTextBoxColumn205.HeaderText = "In Words"
        Me.DataGridViewTextBoxColumn205.Name = "DataGridViewTextBoxColumn205"
        Me.DataGridViewTextBoxColumn206.DataPropertyName = "LedSinUser"
        Me.DataGridViewTextBoxColumn206.HeaderText = "User"
        Me.DataGridViewTextBoxColumn206.Name = "DataGridViewTextBoxColumn206"
        Me.LedSingGroupLed2.DataPropertyName = "LedSingGroupLed2"
        Me.LedSingGroupLed2.HeaderText = "Group 2"
        Me.LedSingGroupLed2.Name = "LedSingGroupLed2"
        Me.LedSingUnderLed2.DataPropertyName = "LedSingUnderLed2"
        Me.LedSingUnderLed2.HeaderText = "Under 2"
        Me.LedSingUnderLed2.Name = "LedSingUnderLed2"
        Me.LedSingChqNo.DataPropertyName = "LedSingChqNo"
        Me.LedSingChqNo.HeaderText = "Cheque No"
        Me.LedSingChqNo.Name = "LedSingChqNo"
        Me.DataGridViewTextBoxColumn207.DataPropertyName = "LedSingParty"
        Me.DataGridViewTextBoxColumn207.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn207.Name = "DataGridViewTextBoxColumn207"
        Me.DataGridViewTextBoxColumn208.DataPropertyName = "LedSingTaxNo"
        Me.DataGridViewTextBoxColumn208.HeaderText = "Tax No"
        Me.DataGridViewTextBoxColumn208.Name = "DataGridViewTextBoxColumn208"
        Me.LedSingProjectRef.DataPropertyName = "LedSingProjectRef"
        Me.LedSingProjectRef.HeaderText = "Project"
        Me.LedSingProjectRef.Name = "LedSingProjectRef"
        Me.LedTAXCatShortNo.DataPropertyName = "LedTAXCatShortNo"
        Me.LedTAXCatShortNo.HeaderText = "Tax Category"
        Me.LedTAXCatShortNo.Name = "LedTAXCatShortNo"
        Me.LedSinEmployee.DataPropertyName = "LedSinEmployee"
        Me.LedSinEmployee.HeaderText = "Employee"
        Me.LedSinEmployee.Name = "LedSinEmployee"
        Me.LedSinAct.DataPropertyName = "LedSinAct"
        Me.LedSinAct.HeaderText = "Act"
        Me.LedSinAct.Name = "LedSinAct"
        Me.LedgerVoucherTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {LedgerVoucherTBLDataGridViewLedSinID, LedgerVoucherTBLDataGridViewLedSinVoucherName, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.LedSinSno, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.LedSingGrandTotal, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn205, Me.DataGridViewTextBoxColumn206, Me.LedSingGroupLed2, Me.LedSingUnderLed2, Me.LedSingChqNo, Me.DataGridViewTextBoxColumn207, Me.DataGridViewTextBoxColumn208, Me.LedSingProjectRef, Me.LedTAXCatShortNo, Me.LedSinEmployee, Me.LedSinAct})
        Me.LedgerVoucherTBLDataGridView.DataSource = Me.LedgerVoucherTBLBindingSource
        Me.LedgerVoucherTBLDataGridView.Name = "LedgerVoucherTBLDataGridView"
        'LedgerHeadTblDataGridView
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Dim LedgerHeadTblDataGridViewLedName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerHeadTblDataGridViewLedName.DataPropertyName = "LedName"
        LedgerHeadTblDataGridViewLedName.HeaderText = "Ledger"
        LedgerHeadTblDataGridViewLedName.Name = "LedgerHeadTblDataGridViewLedName"
        Dim LedgerHeadTblDataGridViewLedgID As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerHeadTblDataGridViewLedgID.DataPropertyName = "LedgID"
        LedgerHeadTblDataGridViewLedgID.HeaderText = "Ledger ID"
        LedgerHeadTblDataGridViewLedgID.Name = "LedgerHeadTblDataGridViewLedgID"
        Dim LedgerHeadTblDataGridViewLedMobNo As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerHeadTblDataGridViewLedMobNo.DataPropertyName = "LedMobNo"
        LedgerHeadTblDataGridViewLedMobNo.HeaderText = "Mobile"
        LedgerHeadTblDataGridViewLedMobNo.Name = "LedgerHeadTblDataGridViewLedMobNo"
        Dim LedgerHeadTblDataGridViewLedTaxReg As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerHeadTblDataGridViewLedTaxReg.DataPropertyName = "LedTaxReg"
        LedgerHeadTblDataGridViewLedTaxReg.HeaderText = "Tax No"
        LedgerHeadTblDataGridViewLedTaxReg.Name = "LedgerHeadTblDataGridViewLedTaxReg"
        Me.LedLedgerType.DataPropertyName = "LedLedgerType"
        Me.LedLedgerType.HeaderText = "Group"
        Me.LedLedgerType.Name = "LedLedgerType"
        Me.LedgerUnder.DataPropertyName = "LedgerUnder"
        Me.LedgerUnder.HeaderText = "Under"
        Me.LedgerUnder.Name = "LedgerUnder"
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {LedgerHeadTblDataGridViewLedName, LedgerHeadTblDataGridViewLedgID, LedgerHeadTblDataGridViewLedMobNo, LedgerHeadTblDataGridViewLedTaxReg, Me.LedLedgerType, Me.LedgerUnder})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        'VoucherSettingTBLDataGridView
        Me.VoucherSettingTBLDataGridView.AllowUserToAddRows = False
        Me.VoucherSettingTBLDataGridView.AutoGenerateColumns = False
        Dim VoucherSettingTBLDataGridViewVcSetID As New System.Windows.Forms.DataGridViewTextBoxColumn()
        VoucherSettingTBLDataGridViewVcSetID.DataPropertyName = "VcSetID"
        VoucherSettingTBLDataGridViewVcSetID.HeaderText = "ID"
        VoucherSettingTBLDataGridViewVcSetID.Name = "VoucherSettingTBLDataGridViewVcSetID"
        Dim VoucherSettingTBLDataGridViewVoucherType As New System.Windows.Forms.DataGridViewTextBoxColumn()
        VoucherSettingTBLDataGridViewVoucherType.DataPropertyName = "VoucherType"
        VoucherSettingTBLDataGridViewVoucherType.HeaderText = "Voucher Type"
        VoucherSettingTBLDataGridViewVoucherType.Name = "VoucherSettingTBLDataGridViewVoucherType"
        Dim VoucherSettingTBLDataGridViewVoucherName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        VoucherSettingTBLDataGridViewVoucherName.DataPropertyName = "VoucherName"
        VoucherSettingTBLDataGridViewVoucherName.HeaderText = "Voucher"
        VoucherSettingTBLDataGridViewVoucherName.Name = "VoucherSettingTBLDataGridViewVoucherName"
        Dim VoucherSettingTBLDataGridViewVoucherBranch As New System.Windows.Forms.DataGridViewTextBoxColumn()
        VoucherSettingTBLDataGridViewVoucherBranch.DataPropertyName = "VoucherBranch"
        VoucherSettingTBLDataGridViewVoucherBranch.HeaderText = "Branch"
        VoucherSettingTBLDataGridViewVoucherBranch.Name = "VoucherSettingTBLDataGridViewVoucherBranch"
        Me.VoucherSettingTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {VoucherSettingTBLDataGridViewVcSetID, VoucherSettingTBLDataGridViewVoucherType, VoucherSettingTBLDataGridViewVoucherName, VoucherSettingTBLDataGridViewVoucherBranch})
        Me.VoucherSettingTBLDataGridView.DataSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherSettingTBLDataGridView.Name = "VoucherSettingTBLDataGridView"
        'DataGridView3
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Dim DataGridView3PerUserName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3PerUserName.DataPropertyName = "PerUserName"
        DataGridView3PerUserName.HeaderText = "PerUserName"
        DataGridView3PerUserName.Name = "DataGridView3PerUserName"
        Dim DataGridView3PVoucher As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3PVoucher.DataPropertyName = "PVoucher"
        DataGridView3PVoucher.HeaderText = "PVoucher"
        DataGridView3PVoucher.Name = "DataGridView3PVoucher"
        Dim DataGridView3PView As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3PView.DataPropertyName = "PView"
        DataGridView3PView.HeaderText = "PView"
        DataGridView3PView.Name = "DataGridView3PView"
        Dim DataGridView3PNew As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3PNew.DataPropertyName = "PNew"
        DataGridView3PNew.HeaderText = "PNew"
        DataGridView3PNew.Name = "DataGridView3PNew"
        Dim DataGridView3PEdit As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3PEdit.DataPropertyName = "PEdit"
        DataGridView3PEdit.HeaderText = "PEdit"
        DataGridView3PEdit.Name = "DataGridView3PEdit"
        Dim DataGridView3PDelete As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3PDelete.DataPropertyName = "PDelete"
        DataGridView3PDelete.HeaderText = "PDelete"
        DataGridView3PDelete.Name = "DataGridView3PDelete"
        Dim DataGridView3PViewPrevious As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3PViewPrevious.DataPropertyName = "PViewPrevious"
        DataGridView3PViewPrevious.HeaderText = "PViewPrevious"
        DataGridView3PViewPrevious.Name = "DataGridView3PViewPrevious"
        Dim DataGridView3PPrint As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3PPrint.DataPropertyName = "PPrint"
        DataGridView3PPrint.HeaderText = "PPrint"
        DataGridView3PPrint.Name = "DataGridView3PPrint"
        Dim DataGridView3POptions As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3POptions.DataPropertyName = "POptions"
        DataGridView3POptions.HeaderText = "POptions"
        DataGridView3POptions.Name = "DataGridView3POptions"
        Dim DataGridView3PImport As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3PImport.DataPropertyName = "PImport"
        DataGridView3PImport.HeaderText = "PImport"
        DataGridView3PImport.Name = "DataGridView3PImport"
        Dim DataGridView3PAttach As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3PAttach.DataPropertyName = "PAttach"
        DataGridView3PAttach.HeaderText = "PAttach"
        DataGridView3PAttach.Name = "DataGridView3PAttach"
        Dim DataGridView3PExtraAcc As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3PExtraAcc.DataPropertyName = "PExtraAcc"
        DataGridView3PExtraAcc.HeaderText = "PExtraAcc"
        DataGridView3PExtraAcc.Name = "DataGridView3PExtraAcc"
        Dim DataGridView3PShowProfit As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3PShowProfit.DataPropertyName = "PShowProfit"
        DataGridView3PShowProfit.HeaderText = "PShowProfit"
        DataGridView3PShowProfit.Name = "DataGridView3PShowProfit"
        Dim DataGridView3PBillWiseSettle As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3PBillWiseSettle.DataPropertyName = "PBillWiseSettle"
        DataGridView3PBillWiseSettle.HeaderText = "PBillWiseSettle"
        DataGridView3PBillWiseSettle.Name = "DataGridView3PBillWiseSettle"
        Dim DataGridView3PDateEdit As New System.Windows.Forms.DataGridViewTextBoxColumn()
        DataGridView3PDateEdit.DataPropertyName = "PDateEdit"
        DataGridView3PDateEdit.HeaderText = "PDateEdit"
        DataGridView3PDateEdit.Name = "DataGridView3PDateEdit"
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridView3PerUserName, DataGridView3PVoucher, DataGridView3PView, DataGridView3PNew, DataGridView3PEdit, DataGridView3PDelete, DataGridView3PViewPrevious, DataGridView3PPrint, DataGridView3POptions, DataGridView3PImport, DataGridView3PAttach, DataGridView3PExtraAcc, DataGridView3PShowProfit, DataGridView3PBillWiseSettle, DataGridView3PDateEdit})
        Me.DataGridView3.DataSource = Me.UsrPrmissBindingSource
        Me.DataGridView3.Name = "DataGridView3"
        'UsrPrmissDataGridView
        Me.UsrPrmissDataGridView.AllowUserToAddRows = False
        Me.UsrPrmissDataGridView.AutoGenerateColumns = False
        Dim UsrPrmissDataGridViewPerUserName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        UsrPrmissDataGridViewPerUserName.DataPropertyName = "PerUserName"
        UsrPrmissDataGridViewPerUserName.HeaderText = "PerUserName"
        UsrPrmissDataGridViewPerUserName.Name = "UsrPrmissDataGridViewPerUserName"
        Dim UsrPrmissDataGridViewPVoucher As New System.Windows.Forms.DataGridViewTextBoxColumn()
        UsrPrmissDataGridViewPVoucher.DataPropertyName = "PVoucher"
        UsrPrmissDataGridViewPVoucher.HeaderText = "PVoucher"
        UsrPrmissDataGridViewPVoucher.Name = "UsrPrmissDataGridViewPVoucher"
        Dim UsrPrmissDataGridViewPView As New System.Windows.Forms.DataGridViewTextBoxColumn()
        UsrPrmissDataGridViewPView.DataPropertyName = "PView"
        UsrPrmissDataGridViewPView.HeaderText = "PView"
        UsrPrmissDataGridViewPView.Name = "UsrPrmissDataGridViewPView"
        Dim UsrPrmissDataGridViewPNew As New System.Windows.Forms.DataGridViewTextBoxColumn()
        UsrPrmissDataGridViewPNew.DataPropertyName = "PNew"
        UsrPrmissDataGridViewPNew.HeaderText = "PNew"
        UsrPrmissDataGridViewPNew.Name = "UsrPrmissDataGridViewPNew"
        Dim UsrPrmissDataGridViewPEdit As New System.Windows.Forms.DataGridViewTextBoxColumn()
        UsrPrmissDataGridViewPEdit.DataPropertyName = "PEdit"
        UsrPrmissDataGridViewPEdit.HeaderText = "PEdit"
        UsrPrmissDataGridViewPEdit.Name = "UsrPrmissDataGridViewPEdit"
        Dim UsrPrmissDataGridViewPDelete As New System.Windows.Forms.DataGridViewTextBoxColumn()
        UsrPrmissDataGridViewPDelete.DataPropertyName = "PDelete"
        UsrPrmissDataGridViewPDelete.HeaderText = "PDelete"
        UsrPrmissDataGridViewPDelete.Name = "UsrPrmissDataGridViewPDelete"
        Me.UsrPrmissDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {UsrPrmissDataGridViewPerUserName, UsrPrmissDataGridViewPVoucher, UsrPrmissDataGridViewPView, UsrPrmissDataGridViewPNew, UsrPrmissDataGridViewPEdit, UsrPrmissDataGridViewPDelete})
        Me.UsrPrmissDataGridView.DataSource = Me.UsrPrmissBindingSource
        Me.UsrPrmissDataGridView.Name = "UsrPrmissDataGridView"
        'LedgerMainTBLDataGridView
        Me.LedgerMainTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerMainTBLDataGridView.AutoGenerateColumns = False
        Dim LedgerMainTBLDataGridViewLedID As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedID.DataPropertyName = "LedID"
        LedgerMainTBLDataGridViewLedID.HeaderText = "ID"
        LedgerMainTBLDataGridViewLedID.Name = "LedgerMainTBLDataGridViewLedID"
        Dim LedgerMainTBLDataGridViewLedVoucherName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedVoucherName.DataPropertyName = "LedVoucherName"
        LedgerMainTBLDataGridViewLedVoucherName.HeaderText = "Voucher"
        LedgerMainTBLDataGridViewLedVoucherName.Name = "LedgerMainTBLDataGridViewLedVoucherName"
        Dim LedgerMainTBLDataGridViewLedVoucherType As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedVoucherType.DataPropertyName = "LedVoucherType"
        LedgerMainTBLDataGridViewLedVoucherType.HeaderText = "Voucher Type"
        LedgerMainTBLDataGridViewLedVoucherType.Name = "LedgerMainTBLDataGridViewLedVoucherType"
        Dim LedgerMainTBLDataGridViewLedBranch As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedBranch.DataPropertyName = "LedBranch"
        LedgerMainTBLDataGridViewLedBranch.HeaderText = "Branch"
        LedgerMainTBLDataGridViewLedBranch.Name = "LedgerMainTBLDataGridViewLedBranch"
        Dim LedgerMainTBLDataGridViewLedDate As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedDate.DataPropertyName = "LedDate"
        LedgerMainTBLDataGridViewLedDate.HeaderText = "Date"
        LedgerMainTBLDataGridViewLedDate.Name = "LedgerMainTBLDataGridViewLedDate"
        Dim LedgerMainTBLDataGridViewLedVoucherNumber As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedVoucherNumber.DataPropertyName = "LedVoucherNumber"
        LedgerMainTBLDataGridViewLedVoucherNumber.HeaderText = "Voucher No"
        LedgerMainTBLDataGridViewLedVoucherNumber.Name = "LedgerMainTBLDataGridViewLedVoucherNumber"
        Dim LedgerMainTBLDataGridViewLedLedgerName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedLedgerName.DataPropertyName = "LedLedgerName"
        LedgerMainTBLDataGridViewLedLedgerName.HeaderText = "Ledger"
        LedgerMainTBLDataGridViewLedLedgerName.Name = "LedgerMainTBLDataGridViewLedLedgerName"
        Dim LedgerMainTBLDataGridViewLedDr As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedDr.DataPropertyName = "LedDr"
        LedgerMainTBLDataGridViewLedDr.HeaderText = "Debit"
        LedgerMainTBLDataGridViewLedDr.Name = "LedgerMainTBLDataGridViewLedDr"
        Dim LedgerMainTBLDataGridViewLedCr As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedCr.DataPropertyName = "LedCr"
        LedgerMainTBLDataGridViewLedCr.HeaderText = "Credit"
        LedgerMainTBLDataGridViewLedCr.Name = "LedgerMainTBLDataGridViewLedCr"
        Dim LedgerMainTBLDataGridViewLedBalance As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedBalance.DataPropertyName = "LedBalance"
        LedgerMainTBLDataGridViewLedBalance.HeaderText = "Balance"
        LedgerMainTBLDataGridViewLedBalance.Name = "LedgerMainTBLDataGridViewLedBalance"
        Dim LedgerMainTBLDataGridViewLedNarration As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedNarration.DataPropertyName = "LedNarration"
        LedgerMainTBLDataGridViewLedNarration.HeaderText = "Narration"
        LedgerMainTBLDataGridViewLedNarration.Name = "LedgerMainTBLDataGridViewLedNarration"
        Dim LedgerMainTBLDataGridViewLedInwords As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedInwords.DataPropertyName = "LedInwords"
        LedgerMainTBLDataGridViewLedInwords.HeaderText = "In Words"
        LedgerMainTBLDataGridViewLedInwords.Name = "LedgerMainTBLDataGridViewLedInwords"
        Dim LedgerMainTBLDataGridViewLedGroup As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedGroup.DataPropertyName = "LedGroup"
        LedgerMainTBLDataGridViewLedGroup.HeaderText = "Group"
        LedgerMainTBLDataGridViewLedGroup.Name = "LedgerMainTBLDataGridViewLedGroup"
        Dim LedgerMainTBLDataGridViewLedUnder As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedUnder.DataPropertyName = "LedUnder"
        LedgerMainTBLDataGridViewLedUnder.HeaderText = "Under"
        LedgerMainTBLDataGridViewLedUnder.Name = "LedgerMainTBLDataGridViewLedUnder"
        Dim LedgerMainTBLDataGridViewLedSettledAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedSettledAmt.DataPropertyName = "LedSettledAmt"
        LedgerMainTBLDataGridViewLedSettledAmt.HeaderText = "Settled"
        LedgerMainTBLDataGridViewLedSettledAmt.Name = "LedgerMainTBLDataGridViewLedSettledAmt"
        Dim LedgerMainTBLDataGridViewLedBalanceAmt As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedBalanceAmt.DataPropertyName = "LedBalanceAmt"
        LedgerMainTBLDataGridViewLedBalanceAmt.HeaderText = "Balance Amt"
        LedgerMainTBLDataGridViewLedBalanceAmt.Name = "LedgerMainTBLDataGridViewLedBalanceAmt"
        Dim LedgerMainTBLDataGridViewLedStatus As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedStatus.DataPropertyName = "LedStatus"
        LedgerMainTBLDataGridViewLedStatus.HeaderText = "Status"
        LedgerMainTBLDataGridViewLedStatus.Name = "LedgerMainTBLDataGridViewLedStatus"
        Dim LedgerMainTBLDataGridViewLedUser As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedUser.DataPropertyName = "LedUser"
        LedgerMainTBLDataGridViewLedUser.HeaderText = "User"
        LedgerMainTBLDataGridViewLedUser.Name = "LedgerMainTBLDataGridViewLedUser"
        Dim LedgerMainTBLDataGridViewLedBank As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedBank.DataPropertyName = "LedBank"
        LedgerMainTBLDataGridViewLedBank.HeaderText = "Bank"
        LedgerMainTBLDataGridViewLedBank.Name = "LedgerMainTBLDataGridViewLedBank"
        Dim LedgerMainTBLDataGridViewLedChqNo As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridViewLedChqNo.DataPropertyName = "LedChqNo"
        LedgerMainTBLDataGridViewLedChqNo.HeaderText = "Bill Reference"
        LedgerMainTBLDataGridViewLedChqNo.Name = "LedgerMainTBLDataGridViewLedChqNo"
        Me.SettledVoucher.DataPropertyName = "SettledVoucher"
        Me.SettledVoucher.HeaderText = "Settled Voucher"
        Me.SettledVoucher.Name = "SettledVoucher"
        Me.SettledVoucherNo.DataPropertyName = "SettledVoucherNo"
        Me.SettledVoucherNo.HeaderText = "Settled Voucher No"
        Me.SettledVoucherNo.Name = "SettledVoucherNo"
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {LedgerMainTBLDataGridViewLedID, LedgerMainTBLDataGridViewLedVoucherName, LedgerMainTBLDataGridViewLedVoucherType, LedgerMainTBLDataGridViewLedBranch, LedgerMainTBLDataGridViewLedDate, LedgerMainTBLDataGridViewLedVoucherNumber, LedgerMainTBLDataGridViewLedLedgerName, LedgerMainTBLDataGridViewLedDr, LedgerMainTBLDataGridViewLedCr, LedgerMainTBLDataGridViewLedBalance, LedgerMainTBLDataGridViewLedNarration, LedgerMainTBLDataGridViewLedInwords, LedgerMainTBLDataGridViewLedGroup, LedgerMainTBLDataGridViewLedUnder, LedgerMainTBLDataGridViewLedSettledAmt, LedgerMainTBLDataGridViewLedBalanceAmt, LedgerMainTBLDataGridViewLedStatus, LedgerMainTBLDataGridViewLedUser, LedgerMainTBLDataGridViewLedBank, LedgerMainTBLDataGridViewLedChqNo, Me.SettledVoucher, Me.SettledVoucherNo})
        Me.LedgerMainTBLDataGridView.DataSource = Me.LedgerMainTBLBindingSource
        Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
        'LedgerMainTBLDataGridView1
        Me.LedgerMainTBLDataGridView1.AllowUserToAddRows = False
        Me.LedgerMainTBLDataGridView1.AutoGenerateColumns = False
        Dim LedgerMainTBLDataGridView1LedLedgerName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridView1LedLedgerName.DataPropertyName = "LedLedgerName"
        LedgerMainTBLDataGridView1LedLedgerName.HeaderText = "Ledger"
        LedgerMainTBLDataGridView1LedLedgerName.Name = "LedgerMainTBLDataGridView1LedLedgerName"
        Dim LedgerMainTBLDataGridView1LedDr As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridView1LedDr.DataPropertyName = "LedDr"
        LedgerMainTBLDataGridView1LedDr.HeaderText = "Debit"
        LedgerMainTBLDataGridView1LedDr.Name = "LedgerMainTBLDataGridView1LedDr"
        Dim LedgerMainTBLDataGridView1LedCr As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridView1LedCr.DataPropertyName = "LedCr"
        LedgerMainTBLDataGridView1LedCr.HeaderText = "Credit"
        LedgerMainTBLDataGridView1LedCr.Name = "LedgerMainTBLDataGridView1LedCr"
        Dim LedgerMainTBLDataGridView1LedDate As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridView1LedDate.DataPropertyName = "LedDate"
        LedgerMainTBLDataGridView1LedDate.HeaderText = "Date"
        LedgerMainTBLDataGridView1LedDate.Name = "LedgerMainTBLDataGridView1LedDate"
        Dim LedgerMainTBLDataGridView1LedBranch As New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedgerMainTBLDataGridView1LedBranch.DataPropertyName = "LedBranch"
        LedgerMainTBLDataGridView1LedBranch.HeaderText = "Branch"
        LedgerMainTBLDataGridView1LedBranch.Name = "LedgerMainTBLDataGridView1LedBranch"
        Me.LedgerMainTBLDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {LedgerMainTBLDataGridView1LedLedgerName, LedgerMainTBLDataGridView1LedDr, LedgerMainTBLDataGridView1LedCr, LedgerMainTBLDataGridView1LedDate, LedgerMainTBLDataGridView1LedBranch})
        Me.LedgerMainTBLDataGridView1.DataSource = Me.LedgerMainTBLBindingSource
        Me.LedgerMainTBLDataGridView1.Name = "LedgerMainTBLDataGridView1"
        'BVSettleDataGridView
        Me.BVSettleDataGridView.AllowUserToAddRows = False
        Me.BVSettleDataGridView.AutoGenerateColumns = False
        Dim BVSettleDataGridViewMasterVoucher As New System.Windows.Forms.DataGridViewTextBoxColumn()
        BVSettleDataGridViewMasterVoucher.DataPropertyName = "MasterVoucher"
        BVSettleDataGridViewMasterVoucher.HeaderText = "Master Voucher"
        BVSettleDataGridViewMasterVoucher.Name = "BVSettleDataGridViewMasterVoucher"
        Dim BVSettleDataGridViewMasterVCNo As New System.Windows.Forms.DataGridViewTextBoxColumn()
        BVSettleDataGridViewMasterVCNo.DataPropertyName = "MasterVCNo"
        BVSettleDataGridViewMasterVCNo.HeaderText = "Master No"
        BVSettleDataGridViewMasterVCNo.Name = "BVSettleDataGridViewMasterVCNo"
        Dim BVSettleDataGridViewSettledVCType As New System.Windows.Forms.DataGridViewTextBoxColumn()
        BVSettleDataGridViewSettledVCType.DataPropertyName = "SettledVCType"
        BVSettleDataGridViewSettledVCType.HeaderText = "Voucher Type"
        BVSettleDataGridViewSettledVCType.Name = "BVSettleDataGridViewSettledVCType"
        Dim BVSettleDataGridViewSettledVCNo As New System.Windows.Forms.DataGridViewTextBoxColumn()
        BVSettleDataGridViewSettledVCNo.DataPropertyName = "SettledVCNo"
        BVSettleDataGridViewSettledVCNo.HeaderText = "Voucher No"
        BVSettleDataGridViewSettledVCNo.Name = "BVSettleDataGridViewSettledVCNo"
        Dim BVSettleDataGridViewSettleAmount As New System.Windows.Forms.DataGridViewTextBoxColumn()
        BVSettleDataGridViewSettleAmount.DataPropertyName = "SettleAmount"
        BVSettleDataGridViewSettleAmount.HeaderText = "Amount"
        BVSettleDataGridViewSettleAmount.Name = "BVSettleDataGridViewSettleAmount"
        Dim BVSettleDataGridViewBranch As New System.Windows.Forms.DataGridViewTextBoxColumn()
        BVSettleDataGridViewBranch.DataPropertyName = "Branch"
        BVSettleDataGridViewBranch.HeaderText = "Branch"
        BVSettleDataGridViewBranch.Name = "BVSettleDataGridViewBranch"
        Dim BVSettleDataGridViewSettledVCName As New System.Windows.Forms.DataGridViewTextBoxColumn()
        BVSettleDataGridViewSettledVCName.DataPropertyName = "SettledVCName"
        BVSettleDataGridViewSettledVCName.HeaderText = "Voucher"
        BVSettleDataGridViewSettledVCName.Name = "BVSettleDataGridViewSettledVCName"
        Dim BVSettleDataGridViewSetleBillReference As New System.Windows.Forms.DataGridViewTextBoxColumn()
        BVSettleDataGridViewSetleBillReference.DataPropertyName = "SetleBillReference"
        BVSettleDataGridViewSetleBillReference.HeaderText = "Bill Reference"
        BVSettleDataGridViewSetleBillReference.Name = "BVSettleDataGridViewSetleBillReference"
        Dim BVSettleDataGridViewSetleVCDate As New System.Windows.Forms.DataGridViewTextBoxColumn()
        BVSettleDataGridViewSetleVCDate.DataPropertyName = "SetleVCDate"
        BVSettleDataGridViewSetleVCDate.HeaderText = "Date"
        BVSettleDataGridViewSetleVCDate.Name = "BVSettleDataGridViewSetleVCDate"
        Me.BVSettleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {BVSettleDataGridViewMasterVoucher, BVSettleDataGridViewMasterVCNo, BVSettleDataGridViewSettledVCType, BVSettleDataGridViewSettledVCNo, BVSettleDataGridViewSettleAmount, BVSettleDataGridViewBranch, BVSettleDataGridViewSettledVCName, BVSettleDataGridViewSetleBillReference, BVSettleDataGridViewSetleVCDate})
        Me.BVSettleDataGridView.DataSource = Me.BVSettleBindingSource
        Me.BVSettleDataGridView.Name = "BVSettleDataGridView"
        Me.TittleHead.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FormStrip.Controls.AddRange(New System.Windows.Forms.Control() {Me.TittleHead})
        Me.MenuBtn.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.FormStrip.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button4, Me.MenuBtn})
        Me.Label2.Location = New System.Drawing.Point(6, 6)
        Me.Label2.AutoSize = True
        Me.VcNoTxt.Location = New System.Drawing.Point(142, 6)
        Me.VcNoTxt.Size = New System.Drawing.Size(130, 28)
        Me.LoadBtn.Location = New System.Drawing.Point(278, 6)
        Me.LoadBtn.Size = New System.Drawing.Size(130, 28)
        Me.MoveBackBtn.Location = New System.Drawing.Point(414, 6)
        Me.MoveBackBtn.Size = New System.Drawing.Size(130, 28)
        Me.MoveForwordBtn.Location = New System.Drawing.Point(550, 6)
        Me.MoveForwordBtn.Size = New System.Drawing.Size(130, 28)
        Me.Alter.Location = New System.Drawing.Point(686, 6)
        Me.Alter.AutoSize = True
        Me.VoucherTypeLabel1.Location = New System.Drawing.Point(6, 38)
        Me.VoucherTypeLabel1.AutoSize = True
        Me.VCDate.Location = New System.Drawing.Point(142, 38)
        Me.VCDate.Size = New System.Drawing.Size(130, 28)
        Me.TimePicker.Location = New System.Drawing.Point(278, 38)
        Me.TimePicker.Size = New System.Drawing.Size(130, 28)
        Me.PostingDate.Location = New System.Drawing.Point(414, 38)
        Me.PostingDate.Size = New System.Drawing.Size(130, 28)
        Me.Label3.Location = New System.Drawing.Point(550, 38)
        Me.Label3.AutoSize = True
        Me.Accounts.Location = New System.Drawing.Point(686, 38)
        Me.Accounts.Size = New System.Drawing.Size(130, 28)
        Me.ChqNoTxt.Location = New System.Drawing.Point(6, 70)
        Me.ChqNoTxt.Size = New System.Drawing.Size(130, 28)
        Me.ChqDtTXT.Location = New System.Drawing.Point(142, 70)
        Me.ChqDtTXT.Size = New System.Drawing.Size(130, 28)
        Me.ReferTxt.Location = New System.Drawing.Point(278, 70)
        Me.ReferTxt.Size = New System.Drawing.Size(130, 28)
        Me.AcTxt.Location = New System.Drawing.Point(414, 70)
        Me.AcTxt.Size = New System.Drawing.Size(130, 28)
        Me.ComboBox2.Location = New System.Drawing.Point(550, 70)
        Me.ComboBox2.Size = New System.Drawing.Size(130, 28)
        Me.ProjectRefLbl.Location = New System.Drawing.Point(686, 70)
        Me.ProjectRefLbl.Size = New System.Drawing.Size(130, 28)
        Me.NarrationTxt.Location = New System.Drawing.Point(6, 102)
        Me.NarrationTxt.Size = New System.Drawing.Size(130, 28)
        Me.LinkLabel4.Location = New System.Drawing.Point(142, 102)
        Me.LinkLabel4.AutoSize = True
        Me.ActLBL.Location = New System.Drawing.Point(278, 102)
        Me.ActLBL.AutoSize = True
        Me.DetailsChk.Location = New System.Drawing.Point(414, 102)
        Me.DetailsChk.AutoSize = True
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.VcNoTxt, Me.LoadBtn, Me.MoveBackBtn, Me.MoveForwordBtn, Me.Alter, Me.VoucherTypeLabel1, Me.VCDate, Me.TimePicker, Me.PostingDate, Me.Label3, Me.Accounts, Me.ChqNoTxt, Me.ChqDtTXT, Me.ReferTxt, Me.AcTxt, Me.ComboBox2, Me.ProjectRefLbl, Me.NarrationTxt, Me.LinkLabel4, Me.ActLBL, Me.DetailsChk})
        Me.AddBtn.Location = New System.Drawing.Point(6, 6)
        Me.AddBtn.Size = New System.Drawing.Size(130, 28)
        Me.RefreshBtn.Location = New System.Drawing.Point(142, 6)
        Me.RefreshBtn.Size = New System.Drawing.Size(130, 28)
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.AddBtn, Me.RefreshBtn})
        Me.ItemSearchModeComboBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.SearchText2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.SearchText2, Me.ItemSearchModeComboBox})
        Me.LedgerHeadTblDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.LedgerHeadTblDataGridView})
        Me.PartialTxt.Location = New System.Drawing.Point(6, 6)
        Me.PartialTxt.Size = New System.Drawing.Size(130, 28)
        Me.BtnSettle.Location = New System.Drawing.Point(142, 6)
        Me.BtnSettle.Size = New System.Drawing.Size(130, 28)
        Me.SettledColor.Location = New System.Drawing.Point(278, 6)
        Me.SettledColor.AutoSize = True
        Me.nonsettledcolor.Location = New System.Drawing.Point(414, 6)
        Me.nonsettledcolor.AutoSize = True
        Me.Outstanding2LBL.Location = New System.Drawing.Point(6, 38)
        Me.Outstanding2LBL.AutoSize = True
        Me.SettledTot.Location = New System.Drawing.Point(142, 38)
        Me.SettledTot.Size = New System.Drawing.Size(130, 28)
        Me.LedBalanceAmtTextBox.Location = New System.Drawing.Point(278, 38)
        Me.LedBalanceAmtTextBox.Size = New System.Drawing.Size(130, 28)
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.PartialTxt, Me.BtnSettle, Me.SettledColor, Me.nonsettledcolor, Me.Outstanding2LBL, Me.SettledTot, Me.LedBalanceAmtTextBox})
        Me.BVSettleDataGridView.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.BVSettleDataGridView})
        Me.LedgerMainTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.LedgerMainTBLDataGridView})
        Me.DataGridView1.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView1.Size = New System.Drawing.Size(130, 28)
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView3.Location = New System.Drawing.Point(142, 6)
        Me.DataGridView3.Size = New System.Drawing.Size(130, 28)
        Me.UsrPrmissDataGridView.Location = New System.Drawing.Point(278, 6)
        Me.UsrPrmissDataGridView.Size = New System.Drawing.Size(130, 28)
        Me.VoucherSettingTBLDataGridView.Location = New System.Drawing.Point(414, 6)
        Me.VoucherSettingTBLDataGridView.Size = New System.Drawing.Size(130, 28)
        Me.LedgerMainTBLDataGridView1.Location = New System.Drawing.Point(550, 6)
        Me.LedgerMainTBLDataGridView1.Size = New System.Drawing.Size(130, 28)
        Me.SupOrCus.Location = New System.Drawing.Point(686, 6)
        Me.SupOrCus.Size = New System.Drawing.Size(130, 28)
        Me.TempVcno.Location = New System.Drawing.Point(822, 6)
        Me.TempVcno.Size = New System.Drawing.Size(130, 28)
        Me.LedgerUnderTextBox2.Location = New System.Drawing.Point(958, 6)
        Me.LedgerUnderTextBox2.Size = New System.Drawing.Size(130, 28)
        Me.LedLedgerTypeTextBox2.Location = New System.Drawing.Point(1094, 6)
        Me.LedLedgerTypeTextBox2.Size = New System.Drawing.Size(130, 28)
        Me.PrintModeTextBox.Location = New System.Drawing.Point(1230, 6)
        Me.PrintModeTextBox.Size = New System.Drawing.Size(130, 28)
        Me.CellNoTxt.Location = New System.Drawing.Point(1366, 6)
        Me.CellNoTxt.AutoSize = True
        Me.ClickCount.Location = New System.Drawing.Point(1502, 6)
        Me.ClickCount.AutoSize = True
        Me.LedStatementLockStatusTextBox.Location = New System.Drawing.Point(1638, 6)
        Me.LedStatementLockStatusTextBox.Size = New System.Drawing.Size(130, 28)
        Me.LedStatementLockDateDateTimePicker.Location = New System.Drawing.Point(1774, 6)
        Me.LedStatementLockDateDateTimePicker.Size = New System.Drawing.Size(130, 28)
        Me.VcNote.Location = New System.Drawing.Point(1910, 6)
        Me.VcNote.AutoSize = True
        Me.DateTimePicker1.Location = New System.Drawing.Point(2046, 6)
        Me.DateTimePicker1.Size = New System.Drawing.Size(130, 28)
        Me.DateTimePicker2.Location = New System.Drawing.Point(2182, 6)
        Me.DateTimePicker2.Size = New System.Drawing.Size(130, 28)
        Me.Button13.Location = New System.Drawing.Point(2318, 6)
        Me.Button13.Size = New System.Drawing.Size(130, 28)
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridView1, Me.DataGridView3, Me.UsrPrmissDataGridView, Me.VoucherSettingTBLDataGridView, Me.LedgerMainTBLDataGridView1, Me.SupOrCus, Me.TempVcno, Me.LedgerUnderTextBox2, Me.LedLedgerTypeTextBox2, Me.PrintModeTextBox, Me.CellNoTxt, Me.ClickCount, Me.LedStatementLockStatusTextBox, Me.LedStatementLockDateDateTimePicker, Me.VcNote, Me.DateTimePicker1, Me.DateTimePicker2, Me.Button13})
        Me.LedgerVoucherTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerVoucherTBLBindingNavigatorSaveItem})
        Me.FillByAllToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel2, Me.LedLedgerNameToolStripTextBox2, Me.LedBranchToolStripLabel1, Me.LedBranchToolStripTextBox1, Me.LedVoucherTypeToolStripLabel1, Me.LedVoucherTypeToolStripTextBox1, Me.LedVoucherType2ToolStripLabel1, Me.LedVoucherType2ToolStripTextBox1, Me.LedVoucherType3ToolStripLabel1, Me.LedVoucherType3ToolStripTextBox1, Me.LedVoucherType4ToolStripLabel1, Me.LedVoucherType4ToolStripTextBox1, Me.LedVoucherType5ToolStripLabel1, Me.LedVoucherType5ToolStripTextBox1, Me.FillByAllToolStripButton})
        Me.FillByAllToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel3, Me.LedLedgerNameToolStripTextBox3, Me.LedBranchToolStripLabel2, Me.LedBranchToolStripTextBox2, Me.LedVoucherTypeToolStripLabel2, Me.LedVoucherTypeToolStripTextBox2, Me.LedVoucherType2ToolStripLabel2, Me.LedVoucherType2ToolStripTextBox2, Me.LedVoucherType3ToolStripLabel2, Me.LedVoucherType3ToolStripTextBox2, Me.LedVoucherType4ToolStripLabel2, Me.LedVoucherType4ToolStripTextBox2, Me.LedVoucherType5ToolStripLabel2, Me.LedVoucherType5ToolStripTextBox2, Me.LedVoucherType6ToolStripLabel, Me.LedVoucherType6ToolStripTextBox, Me.LedVoucherType7ToolStripLabel, Me.LedVoucherType7ToolStripTextBox, Me.FillByAllToolStripButton1})
        Me.LedgerVoucherTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LedgerVoucherTBLDataGridView})
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox2})
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel4, Me.BottomBar, Me.Panel2})
        Me.FormStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.LedgerVoucherTBLBindingNavigator.Dock = System.Windows.Forms.DockStyle.Top
        Me.FillByAllToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.FillByAllToolStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel3, Me.Panel1, Me.FillByAllToolStrip1, Me.FillByAllToolStrip, Me.LedgerVoucherTBLBindingNavigator, Me.FormStrip})
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Paid, Me.Partially, Me.Delete})
        Me.Paid.Name = "Paid"
        Me.Paid.HeaderText = "Paid"
        Me.Paid.Text = "Paid"
        Me.Paid.UseColumnTextForButtonValue = True
        Me.Partially.Name = "Partially"
        Me.Partially.HeaderText = "Partially"
        Me.Partially.Text = "Partially"
        Me.Partially.UseColumnTextForButtonValue = True
        Me.Delete.Name = "Delete"
        Me.Delete.HeaderText = "Delete"
        Me.Delete.Text = "Delete"
        Me.Delete.UseColumnTextForButtonValue = True
        Me.BottomBar.Controls.AddRange(New System.Windows.Forms.Control() {Me.SaveBtn2, Me.SaveBtnn, Me.DeleteInv, Me.AttachDocBtn, Me.Button9, Me.Button10, Me.VCActivity, Me.MOPClosBtn, Me.BillAmountNet})
        Me.BottomBar.Height = 40
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Size = New System.Drawing.Size(1100, 700)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.ShapeContainer1.SendToBack()
        Me.FormStrip.Height = 36
        Me.TittleHead.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel1.Height = 136
        Me.Panel3.Height = 36
        Me.Panel2.Height = 260
        Me.BVSettleDataGridView.Height = 90
        Me.Panel4.Height = 40
        Me.GroupBox2.Width = 320
        Me.LedgerHeadTblDataGridView.Visible = False
        Me.LedgerVoucherTBLBindingNavigator.BindingSource = Me.LedgerVoucherTBLBindingSource
        Me.LedgerVoucherTBLBindingNavigator.Visible = False
        Me.FillByAllToolStrip.Visible = False
        Me.FillByAllToolStrip1.Visible = False
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.Accounts.DataSource = Me.LedgerHeadTblBindingSource1
        Me.Accounts.DisplayMember = "LedName"
        Me.ComboBox2.DataSource = Me.LedgerHeadTblBindingSource2
        Me.ComboBox2.DisplayMember = "LedName"
        Me.PrintModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PrintMode", True))
        Me.VoucherTypeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherType", True))
        Me.LedLedgerTypeTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedLedgerType", True))
        Me.LedgerUnderTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedgerUnder", True))
        Me.LedStatementLockStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedStatementLockStatus", True))
        Me.LedStatementLockDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LedgerHeadTblBindingSource1, "LedStatementLockDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, System.Windows.Forms.DateTimePicker.MinimumDateTime))
        Me.LedBalanceAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerMainTBLBindingSource, "LedBalanceAmt", True))
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Search By Name", "Search By ID", "Search By Mob"})
        Me.VCDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.PostingDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.TimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.KeyPreview = True
        Me.ClientSize = New System.Drawing.Size(1100, 700)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RecPayPartyFrm"
        Me.DeleteInv.Name = "DeleteInv"
        Me.DeleteInv.Text = "Delete"
        Me.FormStrip.Name = "FormStrip"
        Me.AttachDocBtn.Name = "AttachDocBtn"
        Me.AttachDocBtn.Text = "Attach"
        Me.Button10.Name = "Button10"
        Me.Button10.Text = "Options"
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "Print"
        Me.RefreshBtn.Name = "RefreshBtn"
        Me.RefreshBtn.Text = "Refresh"
        Me.SaveBtn2.Name = "SaveBtn2"
        Me.SaveBtn2.Text = "Save"
        Me.MenuBtn.Name = "MenuBtn"
        Me.MenuBtn.Text = "..."
        Me.VcNote.Name = "VcNote"
        Me.VcNote.Text = ""
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "X"
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Text = "Receipt"
        Me.BillAmountNet.Name = "BillAmountNet"
        Me.BillAmountNet.Text = "0"
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Text = "Add"
        Me.Panel1.Name = "Panel1"
        Me.LoadBtn.Name = "LoadBtn"
        Me.LoadBtn.Text = "Load"
        Me.VcNoTxt.Name = "VcNoTxt"
        Me.MoveBackBtn.Name = "MoveBackBtn"
        Me.MoveBackBtn.Text = "<"
        Me.MoveForwordBtn.Name = "MoveForwordBtn"
        Me.MoveForwordBtn.Text = ">"
        Me.Alter.Name = "Alter"
        Me.Alter.Text = "Alter"
        Me.ChqNoTxt.Name = "ChqNoTxt"
        Me.PostingDate.Name = "PostingDate"
        Me.VCDate.Name = "VCDate"
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Voucher No"
        Me.LedgerVoucherTBLBindingNavigator.Name = "LedgerVoucherTBLBindingNavigator"
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "BindingNavigatorCountItem"
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "BindingNavigatorMoveLastItem"
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.Name = "LedgerVoucherTBLBindingNavigatorSaveItem"
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.Text = "LedgerVoucherTBLBindingNavigatorSaveItem"
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.SearchText2.Name = "SearchText2"
        Me.GroupBox2.Name = "GroupBox2"
        Me.VoucherTypeLabel1.Name = "VoucherTypeLabel1"
        Me.VoucherTypeLabel1.Text = ""
        Me.SupOrCus.Name = "SupOrCus"
        Me.TempVcno.Name = "TempVcno"
        Me.ClickCount.Name = "ClickCount"
        Me.ClickCount.Text = "0"
        Me.ProjectRefLbl.Name = "ProjectRefLbl"
        Me.ActLBL.Name = "ActLBL"
        Me.ActLBL.Text = ""
        Me.LedVoucherType4ToolStripTextBox.Name = "LedVoucherType4ToolStripTextBox"
        Me.LedVoucherType5ToolStripLabel.Name = "LedVoucherType5ToolStripLabel"
        Me.LedVoucherType5ToolStripLabel.Text = "LedVoucherType5ToolStripLabel"
        Me.LedVoucherType5ToolStripTextBox.Name = "LedVoucherType5ToolStripTextBox"
        Me.LedStatusToolStripLabel.Name = "LedStatusToolStripLabel"
        Me.LedStatusToolStripLabel.Text = "LedStatusToolStripLabel"
        Me.LedStatusToolStripTextBox.Name = "LedStatusToolStripTextBox"
        Me.AllNonSettledToolStripButton.Name = "AllNonSettledToolStripButton"
        Me.AllNonSettledToolStripButton.Text = "AllNonSettledToolStripButton"
        Me.FillByAllToolStrip.Name = "FillByAllToolStrip"
        Me.LedLedgerNameToolStripLabel2.Name = "LedLedgerNameToolStripLabel2"
        Me.LedLedgerNameToolStripLabel2.Text = "LedLedgerNameToolStripLabel2"
        Me.LedLedgerNameToolStripTextBox2.Name = "LedLedgerNameToolStripTextBox2"
        Me.LedBranchToolStripLabel1.Name = "LedBranchToolStripLabel1"
        Me.LedBranchToolStripLabel1.Text = "LedBranchToolStripLabel1"
        Me.LedBranchToolStripTextBox1.Name = "LedBranchToolStripTextBox1"
        Me.LedVoucherTypeToolStripLabel1.Name = "LedVoucherTypeToolStripLabel1"
        Me.LedVoucherTypeToolStripLabel1.Text = "LedVoucherTypeToolStripLabel1"
        Me.LedVoucherTypeToolStripTextBox1.Name = "LedVoucherTypeToolStripTextBox1"
        Me.LedVoucherType2ToolStripLabel1.Name = "LedVoucherType2ToolStripLabel1"
        Me.LedVoucherType2ToolStripLabel1.Text = "LedVoucherType2ToolStripLabel1"
        Me.LedVoucherType2ToolStripTextBox1.Name = "LedVoucherType2ToolStripTextBox1"
        Me.LedVoucherType3ToolStripLabel1.Name = "LedVoucherType3ToolStripLabel1"
        Me.LedVoucherType3ToolStripLabel1.Text = "LedVoucherType3ToolStripLabel1"
        Me.LedVoucherType3ToolStripTextBox1.Name = "LedVoucherType3ToolStripTextBox1"
        Me.LedVoucherType4ToolStripLabel1.Name = "LedVoucherType4ToolStripLabel1"
        Me.LedVoucherType4ToolStripLabel1.Text = "LedVoucherType4ToolStripLabel1"
        Me.LedVoucherType4ToolStripTextBox1.Name = "LedVoucherType4ToolStripTextBox1"
        Me.LedVoucherType5ToolStripLabel1.Name = "LedVoucherType5ToolStripLabel1"
        Me.LedVoucherType5ToolStripLabel1.Text = "LedVoucherType5ToolStripLabel1"
        Me.LedVoucherType5ToolStripTextBox1.Name = "LedVoucherType5ToolStripTextBox1"
        Me.FillByAllToolStripButton.Name = "FillByAllToolStripButton"
        Me.FillByAllToolStripButton.Text = "FillByAllToolStripButton"
        Me.FillByAllToolStrip1.Name = "FillByAllToolStrip1"
        Me.LedLedgerNameToolStripLabel3.Name = "LedLedgerNameToolStripLabel3"
        Me.LedLedgerNameToolStripLabel3.Text = "LedLedgerNameToolStripLabel3"
        Me.LedLedgerNameToolStripTextBox3.Name = "LedLedgerNameToolStripTextBox3"
        Me.LedBranchToolStripLabel2.Name = "LedBranchToolStripLabel2"
        Me.LedBranchToolStripLabel2.Text = "LedBranchToolStripLabel2"
        Me.LedBranchToolStripTextBox2.Name = "LedBranchToolStripTextBox2"
        Me.LedVoucherTypeToolStripLabel2.Name = "LedVoucherTypeToolStripLabel2"
        Me.LedVoucherTypeToolStripLabel2.Text = "LedVoucherTypeToolStripLabel2"
        Me.LedVoucherTypeToolStripTextBox2.Name = "LedVoucherTypeToolStripTextBox2"
        Me.LedVoucherType2ToolStripLabel2.Name = "LedVoucherType2ToolStripLabel2"
        Me.LedVoucherType2ToolStripLabel2.Text = "LedVoucherType2ToolStripLabel2"
        Me.LedVoucherType2ToolStripTextBox2.Name = "LedVoucherType2ToolStripTextBox2"
        Me.LedVoucherType3ToolStripLabel2.Name = "LedVoucherType3ToolStripLabel2"
        Me.LedVoucherType3ToolStripLabel2.Text = "LedVoucherType3ToolStripLabel2"
        Me.LedVoucherType3ToolStripTextBox2.Name = "LedVoucherType3ToolStripTextBox2"
        Me.LedVoucherType4ToolStripLabel2.Name = "LedVoucherType4ToolStripLabel2"
        Me.LedVoucherType4ToolStripLabel2.Text = "LedVoucherType4ToolStripLabel2"
        Me.LedVoucherType4ToolStripTextBox2.Name = "LedVoucherType4ToolStripTextBox2"
        Me.LedVoucherType5ToolStripLabel2.Name = "LedVoucherType5ToolStripLabel2"
        Me.LedVoucherType5ToolStripLabel2.Text = "LedVoucherType5ToolStripLabel2"
        Me.LedVoucherType5ToolStripTextBox2.Name = "LedVoucherType5ToolStripTextBox2"
        Me.LedVoucherType6ToolStripLabel.Name = "LedVoucherType6ToolStripLabel"
        Me.LedVoucherType6ToolStripLabel.Text = "LedVoucherType6ToolStripLabel"
        Me.LedVoucherType6ToolStripTextBox.Name = "LedVoucherType6ToolStripTextBox"
        Me.LedVoucherType7ToolStripLabel.Name = "LedVoucherType7ToolStripLabel"
        Me.LedVoucherType7ToolStripLabel.Text = "LedVoucherType7ToolStripLabel"
        Me.LedVoucherType7ToolStripTextBox.Name = "LedVoucherType7ToolStripTextBox"
        Me.FillByAllToolStripButton1.Name = "FillByAllToolStripButton1"
        Me.FillByAllToolStripButton1.Text = "FillByAllToolStripButton1"
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Account"
        Me.NarrationTxt.Name = "NarrationTxt"
        Me.Panel2.Name = "Panel2"
        Me.LedBalanceAmtTextBox.Name = "LedBalanceAmtTextBox"
        Me.PartialTxt.Name = "PartialTxt"
        Me.BtnSettle.Name = "BtnSettle"
        Me.BtnSettle.Text = "Settle"
        Me.SettledColor.Name = "SettledColor"
        Me.SettledColor.Text = "Settled"
        Me.nonsettledcolor.Name = "nonsettledcolor"
        Me.nonsettledcolor.Text = "Non Settled"
        Me.Accounts.Name = "Accounts"
        Me.CellNoTxt.Name = "CellNoTxt"
        Me.CellNoTxt.Text = ""
        Me.ReferTxt.Name = "ReferTxt"
        Me.ChqDtTXT.Name = "ChqDtTXT"
        Me.AcTxt.Name = "AcTxt"
        Me.DataGridView1.Name = "DataGridView1"
        Me.Panel3.Name = "Panel3"
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Text = "Project"
        Me.LedStatementLockStatusTextBox.Name = "LedStatementLockStatusTextBox"
        Me.LedStatementLockDateDateTimePicker.Name = "LedStatementLockDateDateTimePicker"
        Me.ComboBox2.Name = "ComboBox2"
        Me.VCActivity.Name = "VCActivity"
        Me.VCActivity.Text = "Activity"
        Me.SettledTot.Name = "SettledTot"
        Me.Outstanding2LBL.Name = "Outstanding2LBL"
        Me.Outstanding2LBL.Text = "0"
        Me.DetailsChk.Name = "DetailsChk"
        Me.DetailsChk.Text = "Details"
        Me.LedLedgerNameToolStripTextBox4.Name = "LedLedgerNameToolStripTextBox4"
        Me.LedBranchToolStripTextBox3.Name = "LedBranchToolStripTextBox3"
        Me.LedVoucherTypeToolStripTextBox3.Name = "LedVoucherTypeToolStripTextBox3"
        Me.LedVoucherType2ToolStripTextBox3.Name = "LedVoucherType2ToolStripTextBox3"
        Me.LedVoucherType3ToolStripTextBox3.Name = "LedVoucherType3ToolStripTextBox3"
        Me.LedVoucherType4ToolStripTextBox3.Name = "LedVoucherType4ToolStripTextBox3"
        Me.LedVoucherType5ToolStripTextBox3.Name = "LedVoucherType5ToolStripTextBox3"
        Me.LedVoucherType6ToolStripTextBox1.Name = "LedVoucherType6ToolStripTextBox1"
        Me.LedVoucherType7ToolStripTextBox1.Name = "LedVoucherType7ToolStripTextBox1"
        Me.LedStatusToolStripTextBox1.Name = "LedStatusToolStripTextBox1"
        Me.LedgerUnderTextBox2.Name = "LedgerUnderTextBox2"
        Me.LedLedgerTypeTextBox2.Name = "LedLedgerTypeTextBox2"
        Me.PrintModeTextBox.Name = "PrintModeTextBox"
        Me.SaveBtnn.Name = "SaveBtnn"
        Me.SaveBtnn.Text = "Save"
        Me.TimePicker.Name = "TimePicker"
        Me.Button13.Name = "Button13"
        Me.Button13.Text = "0"
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.LedBranchToolStripTextBox.Name = "LedBranchToolStripTextBox"
        Me.LedLedgerNameToolStripTextBox.Name = "LedLedgerNameToolStripTextBox"
        Me.LedLedgerNameToolStripTextBox1.Name = "LedLedgerNameToolStripTextBox1"
        Me.LedVoucherType2ToolStripTextBox.Name = "LedVoucherType2ToolStripTextBox"
        Me.LedVoucherType3ToolStripTextBox.Name = "LedVoucherType3ToolStripTextBox"
        Me.LedVoucherTypeToolStripTextBox.Name = "LedVoucherTypeToolStripTextBox"
        Me.MOPClosBtn.Name = "MOPClosBtn"
        Me.MOPClosBtn.Text = "X"
        Me.BottomBar.Name = "BottomBar"
        Me.Panel4.Name = "Panel4"
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        Me.Paid.Name = "Paid"
        Me.Paid.Text = "Paid"
        Me.Partially.Name = "Partially"
        Me.Partially.Text = "Partially"
        Me.Delete.Name = "Delete"
        Me.Delete.Text = "Delete"
        Me.LedgerUnderTextBox2.Name = "LedgerUnderTextBox2"
        Me.LedLedgerTypeTextBox2.Name = "LedLedgerTypeTextBox2"
        Me.PrintModeTextBox.Name = "PrintModeTextBox"
        Me.SaveBtnn.Name = "SaveBtnn"
        Me.SaveBtnn.Text = "Save"
        Me.TimePicker.Name = "TimePicker"
        Me.Button13.Name = "Button13"
        Me.Button13.Text = "0"
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.LedBranchToolStripTextBox.Name = "LedBranchToolStripTextBox"
        Me.LedLedgerNameToolStripTextBox.Name = "LedLedgerNameToolStripTextBox"
        Me.LedLedgerNameToolStripTextBox1.Name = "LedLedgerNameToolStripTextBox1"
        Me.LedVoucherType2ToolStripTextBox.Name = "LedVoucherType2ToolStripTextBox"
        Me.LedVoucherType3ToolStripTextBox.Name = "LedVoucherType3ToolStripTextBox"
        Me.LedVoucherTypeToolStripTextBox.Name = "LedVoucherTypeToolStripTextBox"
        Me.MOPClosBtn.Name = "MOPClosBtn"
        Me.MOPClosBtn.Text = "X"
        Me.BottomBar.Name = "BottomBar"
        Me.Panel4.Name = "Panel4"
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrPrmissDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BVSettleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BVSettleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class

