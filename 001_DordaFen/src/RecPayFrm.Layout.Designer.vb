Partial Class RecPayFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents BottomBar As FlowLayoutPanel
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents CellNoTxt As TextBox
    Friend WithEvents PartyMain As TextBox
    Friend WithEvents AcTxt As TextBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents TaxCategoryHeadBindingSource As BindingSource
    Friend WithEvents TaxNoTXT As TextBox
    Friend WithEvents ChqDtTXT As TextBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents ReferTxt As TextBox
    Friend WithEvents SaveBtnn As Button
    Friend WithEvents UsrPrmissTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter
    Friend WithEvents MOPClosBtn As Button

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
        Me.BllSettleBtn = New Button()
        Me.AttachDocBtn = New Button()
        Me.NewHeadBtn = New Button()
        Me.Button10 = New Button()
        Me.Button9 = New Button()
        Me.RemoveSelectedBtn = New Button()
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TaxTotal = New System.Windows.Forms.Label()
        Me.GrossTot = New System.Windows.Forms.Label()
        Me.ClickCount = New System.Windows.Forms.Label()
        Me.PrintModeTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn202 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn203 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.VoucherTypeLabel1 = New System.Windows.Forms.Label()
        Me.SupOrCus = New System.Windows.Forms.TextBox()
        Me.TempVcno = New System.Windows.Forms.TextBox()
        Me.LedgerUnderTextBox2 = New System.Windows.Forms.TextBox()
        Me.LedLedgerTypeTextBox2 = New System.Windows.Forms.TextBox()
        Me.TransaMade = New System.Windows.Forms.TextBox()
        Me.VoucherSettingTBLDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.TaxCategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TaxCategoryHeadTableAdapter()
        Me.TimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LedStatementLockStatusTextBox = New System.Windows.Forms.TextBox()
        Me.LedStatementLockDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ProjectRefLbl = New TextBox()
        Me.ComboBox2 = New ComboBox()
        Me.LedgerHeadTblBindingSource2 = New BindingSource(Me.components)
        Me.Label1 = New Label()
        Me.DataGridViewTextBoxColumn98 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New DataGridViewTextBoxColumn()
        Me.LedSingParty = New DataGridViewTextBoxColumn()
        Me.LedSingTaxNo = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn204 = New DataGridViewTextBoxColumn()
        Me.LedSingTaxPer = New DataGridViewTextBoxColumn()
        Me.LedSingTaxAmount = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn209 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn210 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New DataGridViewTextBoxColumn()
        Me.loadclktimer = New Timer(Me.components)
        Me.DataGridViewTextBoxColumn117 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New DataGridViewTextBoxColumn()
        Me.LedLedgerType = New DataGridViewTextBoxColumn()
        Me.LedgerUnder = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New DataGridViewTextBoxColumn()
        Me.LedSinSno = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New DataGridViewTextBoxColumn()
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
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.Accounts = New System.Windows.Forms.ComboBox()
        Me.QtyDisplay = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LedgerMainTBLDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Party = New System.Windows.Forms.CheckBox()
        Me.LedLedgerNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.BottomBar = New System.Windows.Forms.FlowLayoutPanel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.CellNoTxt = New System.Windows.Forms.TextBox()
        Me.PartyMain = New System.Windows.Forms.TextBox()
        Me.AcTxt = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TaxCategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxNoTXT = New System.Windows.Forms.TextBox()
        Me.ChqDtTXT = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ReferTxt = New System.Windows.Forms.TextBox()
        Me.SaveBtnn = New System.Windows.Forms.Button()
        Me.UsrPrmissTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter()
        Me.MOPClosBtn = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn208 = New DataGridViewTextBoxColumn()
        Me.LedSingProjectRef = New DataGridViewTextBoxColumn()
        Me.LedTAXCatShortNo = New DataGridViewTextBoxColumn()
        Me.LedSinEmployee = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn176 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn177 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn178 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn179 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn180 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn181 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn182 = New DataGridViewTextBoxColumn()
        Me.SetleVCDate = New DataGridViewTextBoxColumn()
        Me.VCActivity = New Button()
        Me.BottomBar = New System.Windows.Forms.FlowLayoutPanel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.CellNoTxt = New System.Windows.Forms.TextBox()
        Me.PartyMain = New System.Windows.Forms.TextBox()
        Me.AcTxt = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TaxCategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxNoTXT = New System.Windows.Forms.TextBox()
        Me.ChqDtTXT = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ReferTxt = New System.Windows.Forms.TextBox()
        Me.SaveBtnn = New System.Windows.Forms.Button()
        Me.UsrPrmissTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter()
        Me.MOPClosBtn = New System.Windows.Forms.Button()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TaxCategoryHeadBindingSource.DataMember = "TaxCategoryHead"
        Me.TaxCategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'LedgerVoucherTBLDataGridView
        Me.LedgerVoucherTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerVoucherTBLDataGridView.AutoGenerateColumns = False
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "LedSinID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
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
        Me.LedgerVoucherTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.LedSinSno, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.LedSingGrandTotal, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn205, Me.DataGridViewTextBoxColumn206, Me.LedSingGroupLed2, Me.LedSingUnderLed2, Me.LedSingChqNo, Me.DataGridViewTextBoxColumn207, Me.DataGridViewTextBoxColumn208, Me.LedSingProjectRef, Me.LedTAXCatShortNo, Me.LedSinEmployee})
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
        Me.Label1.Location = New System.Drawing.Point(550, 38)
        Me.Label1.AutoSize = True
        Me.Accounts.Location = New System.Drawing.Point(686, 38)
        Me.Accounts.Size = New System.Drawing.Size(130, 28)
        Me.ChqNoTxt.Location = New System.Drawing.Point(6, 70)
        Me.ChqNoTxt.Size = New System.Drawing.Size(130, 28)
        Me.ChqDtTXT.Location = New System.Drawing.Point(142, 70)
        Me.ChqDtTXT.Size = New System.Drawing.Size(130, 28)
        Me.ReferTxt.Location = New System.Drawing.Point(278, 70)
        Me.ReferTxt.Size = New System.Drawing.Size(130, 28)
        Me.PartyMain.Location = New System.Drawing.Point(414, 70)
        Me.PartyMain.Size = New System.Drawing.Size(130, 28)
        Me.TaxNoTXT.Location = New System.Drawing.Point(550, 70)
        Me.TaxNoTXT.Size = New System.Drawing.Size(130, 28)
        Me.ComboBox1.Location = New System.Drawing.Point(686, 70)
        Me.ComboBox1.Size = New System.Drawing.Size(130, 28)
        Me.ComboBox2.Location = New System.Drawing.Point(6, 102)
        Me.ComboBox2.Size = New System.Drawing.Size(130, 28)
        Me.ProjectRefLbl.Location = New System.Drawing.Point(142, 102)
        Me.ProjectRefLbl.Size = New System.Drawing.Size(130, 28)
        Me.LinkLabel4.Location = New System.Drawing.Point(278, 102)
        Me.LinkLabel4.AutoSize = True
        Me.AcTxt.Location = New System.Drawing.Point(414, 102)
        Me.AcTxt.Size = New System.Drawing.Size(130, 28)
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.VcNoTxt, Me.LoadBtn, Me.MoveBackBtn, Me.MoveForwordBtn, Me.Alter, Me.VoucherTypeLabel1, Me.VCDate, Me.TimePicker, Me.PostingDate, Me.Label1, Me.Accounts, Me.ChqNoTxt, Me.ChqDtTXT, Me.ReferTxt, Me.PartyMain, Me.TaxNoTXT, Me.ComboBox1, Me.ComboBox2, Me.ProjectRefLbl, Me.LinkLabel4, Me.AcTxt})
        Me.AddBtn.Location = New System.Drawing.Point(6, 6)
        Me.AddBtn.Size = New System.Drawing.Size(130, 28)
        Me.RemoveSelectedBtn.Location = New System.Drawing.Point(142, 6)
        Me.RemoveSelectedBtn.Size = New System.Drawing.Size(130, 28)
        Me.RefreshBtn.Location = New System.Drawing.Point(278, 6)
        Me.RefreshBtn.Size = New System.Drawing.Size(130, 28)
        Me.NewHeadBtn.Location = New System.Drawing.Point(414, 6)
        Me.NewHeadBtn.Size = New System.Drawing.Size(130, 28)
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.AddBtn, Me.RemoveSelectedBtn, Me.RefreshBtn, Me.NewHeadBtn})
        Me.ItemSearchModeComboBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.SearchText2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.SearchText2, Me.ItemSearchModeComboBox})
        Me.LedgerHeadTblDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.LedgerHeadTblDataGridView})
        Me.DateTimePicker1.Location = New System.Drawing.Point(6, 6)
        Me.DateTimePicker1.Size = New System.Drawing.Size(130, 28)
        Me.DateTimePicker2.Location = New System.Drawing.Point(142, 6)
        Me.DateTimePicker2.Size = New System.Drawing.Size(130, 28)
        Me.Party.Location = New System.Drawing.Point(6, 38)
        Me.Party.AutoSize = True
        Me.Button13.Location = New System.Drawing.Point(142, 38)
        Me.Button13.Size = New System.Drawing.Size(130, 28)
        Me.QtyDisplay.Location = New System.Drawing.Point(6, 70)
        Me.QtyDisplay.Size = New System.Drawing.Size(130, 28)
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.DateTimePicker1, Me.DateTimePicker2, Me.Party, Me.Button13, Me.QtyDisplay})
        Me.LedgerMainTBLDataGridView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.LedgerMainTBLDataGridView1})
        Me.DataGridView1.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView1.Size = New System.Drawing.Size(130, 28)
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.Location = New System.Drawing.Point(142, 6)
        Me.DataGridView2.Size = New System.Drawing.Size(130, 28)
        Me.DataGridViewTextBoxColumn176.DataPropertyName = "BWID"
        Me.DataGridViewTextBoxColumn177.DataPropertyName = "MasterVoucher"
        Me.DataGridViewTextBoxColumn178.DataPropertyName = "MasterVCNo"
        Me.DataGridViewTextBoxColumn179.DataPropertyName = "SettledVCType"
        Me.DataGridViewTextBoxColumn180.DataPropertyName = "SettledVCNo"
        Me.DataGridViewTextBoxColumn181.DataPropertyName = "SettleAmount"
        Me.DataGridViewTextBoxColumn182.DataPropertyName = "Branch"
        Me.SetleVCDate.DataPropertyName = "SetleVCDate"
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn176, Me.DataGridViewTextBoxColumn177, Me.DataGridViewTextBoxColumn178, Me.DataGridViewTextBoxColumn179, Me.DataGridViewTextBoxColumn180, Me.DataGridViewTextBoxColumn181, Me.DataGridViewTextBoxColumn182, Me.SetleVCDate})
        Me.DataGridView3.Location = New System.Drawing.Point(278, 6)
        Me.DataGridView3.Size = New System.Drawing.Size(130, 28)
        Me.VoucherSettingTBLDataGridView.Location = New System.Drawing.Point(414, 6)
        Me.VoucherSettingTBLDataGridView.Size = New System.Drawing.Size(130, 28)
        Me.SupOrCus.Location = New System.Drawing.Point(550, 6)
        Me.SupOrCus.Size = New System.Drawing.Size(130, 28)
        Me.TempVcno.Location = New System.Drawing.Point(686, 6)
        Me.TempVcno.Size = New System.Drawing.Size(130, 28)
        Me.LedgerUnderTextBox2.Location = New System.Drawing.Point(822, 6)
        Me.LedgerUnderTextBox2.Size = New System.Drawing.Size(130, 28)
        Me.LedLedgerTypeTextBox2.Location = New System.Drawing.Point(958, 6)
        Me.LedLedgerTypeTextBox2.Size = New System.Drawing.Size(130, 28)
        Me.TransaMade.Location = New System.Drawing.Point(1094, 6)
        Me.TransaMade.Size = New System.Drawing.Size(130, 28)
        Me.PrintModeTextBox.Location = New System.Drawing.Point(1230, 6)
        Me.PrintModeTextBox.Size = New System.Drawing.Size(130, 28)
        Me.CellNoTxt.Location = New System.Drawing.Point(1366, 6)
        Me.CellNoTxt.Size = New System.Drawing.Size(130, 28)
        Me.ClickCount.Location = New System.Drawing.Point(1502, 6)
        Me.ClickCount.AutoSize = True
        Me.LedStatementLockStatusTextBox.Location = New System.Drawing.Point(1638, 6)
        Me.LedStatementLockStatusTextBox.Size = New System.Drawing.Size(130, 28)
        Me.LedStatementLockDateDateTimePicker.Location = New System.Drawing.Point(1774, 6)
        Me.LedStatementLockDateDateTimePicker.Size = New System.Drawing.Size(130, 28)
        Me.VcNote.Location = New System.Drawing.Point(1910, 6)
        Me.VcNote.AutoSize = True
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridView1, Me.DataGridView2, Me.DataGridView3, Me.VoucherSettingTBLDataGridView, Me.SupOrCus, Me.TempVcno, Me.LedgerUnderTextBox2, Me.LedLedgerTypeTextBox2, Me.TransaMade, Me.PrintModeTextBox, Me.CellNoTxt, Me.ClickCount, Me.LedStatementLockStatusTextBox, Me.LedStatementLockDateDateTimePicker, Me.VcNote})
        Me.LedgerVoucherTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerVoucherTBLBindingNavigatorSaveItem})
        Me.LedgerVoucherTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LedgerVoucherTBLDataGridView})
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel4, Me.GroupBox2})
        Me.BottomBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox3, Me.BottomBar})
        Me.FormStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.LedgerVoucherTBLBindingNavigator.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel3, Me.Panel1, Me.LedgerVoucherTBLBindingNavigator, Me.FormStrip})
        Me.BottomBar.Controls.AddRange(New System.Windows.Forms.Control() {Me.SaveBtn2, Me.SaveBtnn, Me.DeleteInv, Me.BllSettleBtn, Me.AttachDocBtn, Me.Button9, Me.Button10, Me.VCActivity, Me.MOPClosBtn, Me.Label3, Me.GrossTot, Me.TaxTotal, Me.BillAmountNet})
        Me.BottomBar.Height = 40
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Size = New System.Drawing.Size(1100, 650)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.ShapeContainer1.SendToBack()
        Me.FormStrip.Height = 36
        Me.TittleHead.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel1.Height = 136
        Me.Panel3.Height = 36
        Me.Panel4.Width = 280
        Me.GroupBox2.Width = 320
        Me.GroupBox3.Height = 40
        Me.LedgerHeadTblDataGridView.Visible = False
        Me.LedgerVoucherTBLBindingNavigator.BindingSource = Me.LedgerVoucherTBLBindingSource
        Me.LedgerVoucherTBLBindingNavigator.Visible = False
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.Accounts.DataSource = Me.LedgerHeadTblBindingSource1
        Me.Accounts.DisplayMember = "LedName"
        Me.ComboBox1.DataSource = Me.TaxCategoryHeadBindingSource
        Me.ComboBox1.DisplayMember = "TAXCatShortNo"
        Me.ComboBox2.DataSource = Me.LedgerHeadTblBindingSource2
        Me.ComboBox2.DisplayMember = "LedName"
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Search By Name", "Search By ID", "Search By Mob"})
        Me.VCDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.PostingDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.TimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.PrintModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PrintMode", True))
        Me.VoucherTypeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherType", True))
        Me.LedLedgerTypeTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedLedgerType", True))
        Me.LedgerUnderTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedgerUnder", True))
        Me.LedStatementLockStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedStatementLockStatus", True))
        Me.LedStatementLockDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LedgerHeadTblBindingSource1, "LedStatementLockDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, System.Windows.Forms.DateTimePicker.MinimumDateTime))
        Me.KeyPreview = True
        Me.ClientSize = New System.Drawing.Size(1100, 650)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RecPayFrm"
        Me.DeleteInv.Name = "DeleteInv"
        Me.DeleteInv.Text = "Delete"
        Me.FormStrip.Name = "FormStrip"
        Me.BllSettleBtn.Name = "BllSettleBtn"
        Me.BllSettleBtn.Text = "Bill Settle"
        Me.AttachDocBtn.Name = "AttachDocBtn"
        Me.AttachDocBtn.Text = "Attach"
        Me.NewHeadBtn.Name = "NewHeadBtn"
        Me.NewHeadBtn.Text = "New Ledger"
        Me.Button10.Name = "Button10"
        Me.Button10.Text = "Options"
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "Print"
        Me.RemoveSelectedBtn.Name = "RemoveSelectedBtn"
        Me.RemoveSelectedBtn.Text = "Remove"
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
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "0"
        Me.GroupBox2.Name = "GroupBox2"
        Me.TaxTotal.Name = "TaxTotal"
        Me.TaxTotal.Text = "0"
        Me.GrossTot.Name = "GrossTot"
        Me.GrossTot.Text = "0"
        Me.ClickCount.Name = "ClickCount"
        Me.ClickCount.Text = "0"
        Me.PrintModeTextBox.Name = "PrintModeTextBox"
        Me.GroupBox3.Name = "GroupBox3"
        Me.VoucherTypeLabel1.Name = "VoucherTypeLabel1"
        Me.VoucherTypeLabel1.Text = ""
        Me.SupOrCus.Name = "SupOrCus"
        Me.TempVcno.Name = "TempVcno"
        Me.LedgerUnderTextBox2.Name = "LedgerUnderTextBox2"
        Me.LedLedgerTypeTextBox2.Name = "LedLedgerTypeTextBox2"
        Me.TransaMade.Name = "TransaMade"
        Me.TimePicker.Name = "TimePicker"
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Text = "Project"
        Me.LedStatementLockStatusTextBox.Name = "LedStatementLockStatusTextBox"
        Me.LedStatementLockDateDateTimePicker.Name = "LedStatementLockDateDateTimePicker"
        Me.ProjectRefLbl.Name = "ProjectRefLbl"
        Me.ComboBox2.Name = "ComboBox2"
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Account"
        Me.Accounts.Name = "Accounts"
        Me.QtyDisplay.Name = "QtyDisplay"
        Me.QtyDisplay.Text = "Balance"
        Me.Panel4.Name = "Panel4"
        Me.Button13.Name = "Button13"
        Me.Button13.Text = "0"
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.Party.Name = "Party"
        Me.Party.Text = "Party"
        Me.LedLedgerNameToolStripTextBox.Name = "LedLedgerNameToolStripTextBox"
        Me.BottomBar.Name = "BottomBar"
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView2.Name = "DataGridView2"
        Me.CellNoTxt.Name = "CellNoTxt"
        Me.PartyMain.Name = "PartyMain"
        Me.AcTxt.Name = "AcTxt"
        Me.ComboBox1.Name = "ComboBox1"
        Me.TaxNoTXT.Name = "TaxNoTXT"
        Me.ChqDtTXT.Name = "ChqDtTXT"
        Me.Panel3.Name = "Panel3"
        Me.ReferTxt.Name = "ReferTxt"
        Me.SaveBtnn.Name = "SaveBtnn"
        Me.SaveBtnn.Text = "Save"
        Me.MOPClosBtn.Name = "MOPClosBtn"
        Me.MOPClosBtn.Text = "X"
        Me.VCActivity.Name = "VCActivity"
        Me.VCActivity.Text = "Activity"
        Me.BottomBar.Name = "BottomBar"
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView2.Name = "DataGridView2"
        Me.CellNoTxt.Name = "CellNoTxt"
        Me.PartyMain.Name = "PartyMain"
        Me.AcTxt.Name = "AcTxt"
        Me.ComboBox1.Name = "ComboBox1"
        Me.TaxNoTXT.Name = "TaxNoTXT"
        Me.ChqDtTXT.Name = "ChqDtTXT"
        Me.Panel3.Name = "Panel3"
        Me.ReferTxt.Name = "ReferTxt"
        Me.SaveBtnn.Name = "SaveBtnn"
        Me.SaveBtnn.Text = "Save"
        Me.MOPClosBtn.Name = "MOPClosBtn"
        Me.MOPClosBtn.Text = "X"
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class

