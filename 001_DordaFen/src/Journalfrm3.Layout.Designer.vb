Partial Class Journalfrm3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Journalfrm3))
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
        Dim LedNameLabel As System.Windows.Forms.Label
        Dim LedNameLabel1 As System.Windows.Forms.Label
        Dim LedLedgerTypeLabel As System.Windows.Forms.Label
        Dim LedgerUnderLabel As System.Windows.Forms.Label
        Dim LedLedgerTypeLabel1 As System.Windows.Forms.Label
        Dim LedgerUnderLabel1 As System.Windows.Forms.Label
        Dim LastINVNoLabel As System.Windows.Forms.Label
        Dim VoucherTypeLabel As System.Windows.Forms.Label
        Dim PrintModeLabel As System.Windows.Forms.Label
        Dim LedStatementLockStatusLabel As System.Windows.Forms.Label
        Dim LedStatementLockDateLabel As System.Windows.Forms.Label
        Dim LedStatementLockStatusLabel1 As System.Windows.Forms.Label
        Dim LedStatementLockDateLabel1 As System.Windows.Forms.Label
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.LedgerVoucherTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerVoucherTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerVoucherTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.LedgerVoucherTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerVoucherTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.VCActivity = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BVSettleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn138 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn145 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BVSettleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.ChqNoTxt = New System.Windows.Forms.TextBox()
        Me.TempVcno = New System.Windows.Forms.TextBox()
        Me.LoadBtn = New System.Windows.Forms.Button()
        Me.VcNoTxt = New System.Windows.Forms.TextBox()
        Me.MoveBackBtn = New System.Windows.Forms.Button()
        Me.MoveForwordBtn = New System.Windows.Forms.Button()
        Me.Alter = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PostingDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.VCDate = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LastVcNoBTextBox = New System.Windows.Forms.TextBox()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintModeTextBox = New System.Windows.Forms.TextBox()
        Me.VoucherTypeLabel1 = New System.Windows.Forms.Label()
        Me.UsrPrmissDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn129 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn130 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn132 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn133 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn134 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn135 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn136 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn137 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsrPrmissBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LedgerMainTBLDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.LedLedgerNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedDrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedCrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.LastINVNoTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerUnderTextBox1 = New System.Windows.Forms.TextBox()
        Me.LedgerHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedLedgerTypeTextBox1 = New System.Windows.Forms.TextBox()
        Me.LedgerUnderTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedLedgerTypeTextBox = New System.Windows.Forms.TextBox()
        Me.LedNameTextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerVoucherTBLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedNameTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LedgerCombo = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.AmountTxt = New System.Windows.Forms.TextBox()
        Me.DescriptionTxt = New System.Windows.Forms.TextBox()
        Me.PayFromCombo = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.MenuBtn = New System.Windows.Forms.Button()
        Me.SaveBtn2 = New System.Windows.Forms.Button()
        Me.BillAmountNet = New System.Windows.Forms.Label()
        Me.VcNote = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FormStrip = New System.Windows.Forms.Panel()
        Me.BllSettleBtn = New System.Windows.Forms.Button()
        Me.AttachDocBtn = New System.Windows.Forms.Button()
        Me.NewHeadBtn = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.RemoveSelectedBtn = New System.Windows.Forms.Button()
        Me.DeleteInv = New System.Windows.Forms.Button()
        Me.RefreshBtn = New System.Windows.Forms.Button()
        Me.UsrPrmissTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.BalanceBtn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.TimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LedStatementLockStatusTextBox = New System.Windows.Forms.TextBox()
        Me.LedStatementLockDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LedStatementLockStatusTextBox1 = New System.Windows.Forms.TextBox()
        Me.LedStatementLockDateDateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BVSettleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BVSettleTableAdapter()
        Me.BillAsignedPNL = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn304 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn325 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn326 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn327 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn328 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn329 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn330 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.loadclicktimer = New System.Windows.Forms.Timer(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSinSno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSingGroupLed2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSingUnderLed2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSingChqNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedSinEmployee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        LedNameLabel = New System.Windows.Forms.Label()
        LedNameLabel1 = New System.Windows.Forms.Label()
        LedLedgerTypeLabel = New System.Windows.Forms.Label()
        LedgerUnderLabel = New System.Windows.Forms.Label()
        LedLedgerTypeLabel1 = New System.Windows.Forms.Label()
        LedgerUnderLabel1 = New System.Windows.Forms.Label()
        LastINVNoLabel = New System.Windows.Forms.Label()
        VoucherTypeLabel = New System.Windows.Forms.Label()
        PrintModeLabel = New System.Windows.Forms.Label()
        LedStatementLockStatusLabel = New System.Windows.Forms.Label()
        LedStatementLockDateLabel = New System.Windows.Forms.Label()
        LedStatementLockStatusLabel1 = New System.Windows.Forms.Label()
        LedStatementLockDateLabel1 = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerVoucherTBLBindingNavigator.SuspendLayout()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.LedgerHeadTblBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BVSettleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BVSettleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrPrmissDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.LedgerMainTBLDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FormStrip.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.BillAsignedPNL.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LedNameLabel
        '
        LedNameLabel.AutoSize = True
        LedNameLabel.Location = New System.Drawing.Point(11, 13)
        LedNameLabel.Name = "LedNameLabel"
        LedNameLabel.Size = New System.Drawing.Size(59, 13)
        LedNameLabel.TabIndex = 388
        LedNameLabel.Text = "Led Name:"
        '
        'LedNameLabel1
        '
        LedNameLabel1.AutoSize = True
        LedNameLabel1.Location = New System.Drawing.Point(335, 25)
        LedNameLabel1.Name = "LedNameLabel1"
        LedNameLabel1.Size = New System.Drawing.Size(59, 13)
        LedNameLabel1.TabIndex = 389
        LedNameLabel1.Text = "Led Name:"
        '
        'LedLedgerTypeLabel
        '
        LedLedgerTypeLabel.AutoSize = True
        LedLedgerTypeLabel.Location = New System.Drawing.Point(11, 39)
        LedLedgerTypeLabel.Name = "LedLedgerTypeLabel"
        LedLedgerTypeLabel.Size = New System.Drawing.Size(91, 13)
        LedLedgerTypeLabel.TabIndex = 398
        LedLedgerTypeLabel.Text = "Led Ledger Type:"
        '
        'LedgerUnderLabel
        '
        LedgerUnderLabel.AutoSize = True
        LedgerUnderLabel.Location = New System.Drawing.Point(66, 65)
        LedgerUnderLabel.Name = "LedgerUnderLabel"
        LedgerUnderLabel.Size = New System.Drawing.Size(75, 13)
        LedgerUnderLabel.TabIndex = 399
        LedgerUnderLabel.Text = "Ledger Under:"
        '
        'LedLedgerTypeLabel1
        '
        LedLedgerTypeLabel1.AutoSize = True
        LedLedgerTypeLabel1.Location = New System.Drawing.Point(286, 51)
        LedLedgerTypeLabel1.Name = "LedLedgerTypeLabel1"
        LedLedgerTypeLabel1.Size = New System.Drawing.Size(91, 13)
        LedLedgerTypeLabel1.TabIndex = 400
        LedLedgerTypeLabel1.Text = "Led Ledger Type:"
        '
        'LedgerUnderLabel1
        '
        LedgerUnderLabel1.AutoSize = True
        LedgerUnderLabel1.Location = New System.Drawing.Point(281, 77)
        LedgerUnderLabel1.Name = "LedgerUnderLabel1"
        LedgerUnderLabel1.Size = New System.Drawing.Size(75, 13)
        LedgerUnderLabel1.TabIndex = 401
        LedgerUnderLabel1.Text = "Ledger Under:"
        '
        'LastINVNoLabel
        '
        LastINVNoLabel.AutoSize = True
        LastINVNoLabel.Location = New System.Drawing.Point(93, 101)
        LastINVNoLabel.Name = "LastINVNoLabel"
        LastINVNoLabel.Size = New System.Drawing.Size(65, 13)
        LastINVNoLabel.TabIndex = 402
        LastINVNoLabel.Text = "Last INVNo:"
        '
        'VoucherTypeLabel
        '
        VoucherTypeLabel.AutoSize = True
        VoucherTypeLabel.Location = New System.Drawing.Point(105, 143)
        VoucherTypeLabel.Name = "VoucherTypeLabel"
        VoucherTypeLabel.Size = New System.Drawing.Size(77, 13)
        VoucherTypeLabel.TabIndex = 22248
        VoucherTypeLabel.Text = "Voucher Type:"
        '
        'PrintModeLabel
        '
        PrintModeLabel.AutoSize = True
        PrintModeLabel.Location = New System.Drawing.Point(100, 232)
        PrintModeLabel.Name = "PrintModeLabel"
        PrintModeLabel.Size = New System.Drawing.Size(61, 13)
        PrintModeLabel.TabIndex = 560
        PrintModeLabel.Text = "Print Mode:"
        '
        'LedStatementLockStatusLabel
        '
        LedStatementLockStatusLabel.AutoSize = True
        LedStatementLockStatusLabel.Location = New System.Drawing.Point(22, 18)
        LedStatementLockStatusLabel.Name = "LedStatementLockStatusLabel"
        LedStatementLockStatusLabel.Size = New System.Drawing.Size(139, 13)
        LedStatementLockStatusLabel.TabIndex = 0
        LedStatementLockStatusLabel.Text = "Led Statement Lock Status:"
        '
        'LedStatementLockDateLabel
        '
        LedStatementLockDateLabel.AutoSize = True
        LedStatementLockDateLabel.Location = New System.Drawing.Point(29, 45)
        LedStatementLockDateLabel.Name = "LedStatementLockDateLabel"
        LedStatementLockDateLabel.Size = New System.Drawing.Size(132, 13)
        LedStatementLockDateLabel.TabIndex = 2
        LedStatementLockDateLabel.Text = "Led Statement Lock Date:"
        '
        'LedStatementLockStatusLabel1
        '
        LedStatementLockStatusLabel1.AutoSize = True
        LedStatementLockStatusLabel1.Location = New System.Drawing.Point(22, 100)
        LedStatementLockStatusLabel1.Name = "LedStatementLockStatusLabel1"
        LedStatementLockStatusLabel1.Size = New System.Drawing.Size(139, 13)
        LedStatementLockStatusLabel1.TabIndex = 0
        LedStatementLockStatusLabel1.Text = "Led Statement Lock Status:"
        '
        'LedStatementLockDateLabel1
        '
        LedStatementLockDateLabel1.AutoSize = True
        LedStatementLockDateLabel1.Location = New System.Drawing.Point(29, 127)
        LedStatementLockDateLabel1.Name = "LedStatementLockDateLabel1"
        LedStatementLockDateLabel1.Size = New System.Drawing.Size(132, 13)
        LedStatementLockDateLabel1.TabIndex = 0
        LedStatementLockDateLabel1.Text = "Led Statement Lock Date:"
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LedgerVoucherTBLBindingSource
        '
        Me.LedgerVoucherTBLBindingSource.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerVoucherTBLTableAdapter
        '
        Me.LedgerVoucherTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Me.LedgerVoucherTBLTableAdapter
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
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'LedgerVoucherTBLBindingNavigator
        '
        Me.LedgerVoucherTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LedgerVoucherTBLBindingNavigator.BindingSource = Me.LedgerVoucherTBLBindingSource
        Me.LedgerVoucherTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LedgerVoucherTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LedgerVoucherTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerVoucherTBLBindingNavigatorSaveItem})
        Me.LedgerVoucherTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LedgerVoucherTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LedgerVoucherTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LedgerVoucherTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LedgerVoucherTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LedgerVoucherTBLBindingNavigator.Name = "LedgerVoucherTBLBindingNavigator"
        Me.LedgerVoucherTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LedgerVoucherTBLBindingNavigator.Size = New System.Drawing.Size(1078, 25)
        Me.LedgerVoucherTBLBindingNavigator.TabIndex = 0
        Me.LedgerVoucherTBLBindingNavigator.Text = "BindingNavigator1"
        Me.LedgerVoucherTBLBindingNavigator.Visible = False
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
        'LedgerVoucherTBLBindingNavigatorSaveItem
        '
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("LedgerVoucherTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.Name = "LedgerVoucherTBLBindingNavigatorSaveItem"
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'LedgerVoucherTBLDataGridView
        '
        Me.LedgerVoucherTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerVoucherTBLDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.LedgerVoucherTBLDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.LedgerVoucherTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerVoucherTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LedgerVoucherTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerVoucherTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.LedgerVoucherTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.LedgerVoucherTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerVoucherTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.LedSinSno, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.LedSingGroupLed2, Me.LedSingUnderLed2, Me.LedSingChqNo, Me.LedSinEmployee})
        Me.LedgerVoucherTBLDataGridView.DataSource = Me.LedgerVoucherTBLBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerVoucherTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.LedgerVoucherTBLDataGridView.Location = New System.Drawing.Point(259, 173)
        Me.LedgerVoucherTBLDataGridView.Name = "LedgerVoucherTBLDataGridView"
        Me.LedgerVoucherTBLDataGridView.ReadOnly = True
        Me.LedgerVoucherTBLDataGridView.RowHeadersVisible = False
        Me.LedgerVoucherTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerVoucherTBLDataGridView.Size = New System.Drawing.Size(709, 332)
        Me.LedgerVoucherTBLDataGridView.TabIndex = 500
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Controls.Add(Me.VCActivity)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.BVSettleDataGridView)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.LinkLabel4)
        Me.Panel1.Controls.Add(Me.ChqNoTxt)
        Me.Panel1.Controls.Add(Me.TempVcno)
        Me.Panel1.Controls.Add(Me.LoadBtn)
        Me.Panel1.Controls.Add(Me.VcNoTxt)
        Me.Panel1.Controls.Add(Me.MoveBackBtn)
        Me.Panel1.Controls.Add(Me.MoveForwordBtn)
        Me.Panel1.Controls.Add(Me.Alter)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.PostingDate)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.VCDate)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(-1, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(254, 608)
        Me.Panel1.TabIndex = 354
        '
        'VCActivity
        '
        Me.VCActivity.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.VCActivity.BackgroundImage = CType(resources.GetObject("VCActivity.BackgroundImage"), System.Drawing.Image)
        Me.VCActivity.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.VCActivity.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.VCActivity.FlatAppearance.BorderSize = 0
        Me.VCActivity.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.VCActivity.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.VCActivity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VCActivity.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCActivity.ForeColor = System.Drawing.Color.White
        Me.VCActivity.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.VCActivity.Location = New System.Drawing.Point(198, 544)
        Me.VCActivity.Name = "VCActivity"
        Me.VCActivity.Size = New System.Drawing.Size(45, 45)
        Me.VCActivity.TabIndex = 22276
        Me.VCActivity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.VCActivity.UseVisualStyleBackColor = False
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.LedgerHeadTblBindingSource2
        Me.ComboBox2.DisplayMember = "LedName"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(15, 213)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(224, 21)
        Me.ComboBox2.TabIndex = 22274
        '
        'LedgerHeadTblBindingSource2
        '
        Me.LedgerHeadTblBindingSource2.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource2.DataSource = Me.DordaFenDBDataSet
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(12, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 22275
        Me.Label7.Text = "Employee"
        '
        'BVSettleDataGridView
        '
        Me.BVSettleDataGridView.AllowUserToAddRows = False
        Me.BVSettleDataGridView.AllowUserToDeleteRows = False
        Me.BVSettleDataGridView.AutoGenerateColumns = False
        Me.BVSettleDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BVSettleDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BVSettleDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.BVSettleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BVSettleDataGridView.ColumnHeadersVisible = False
        Me.BVSettleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145})
        Me.BVSettleDataGridView.DataSource = Me.BVSettleBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BVSettleDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.BVSettleDataGridView.Location = New System.Drawing.Point(9, 254)
        Me.BVSettleDataGridView.Name = "BVSettleDataGridView"
        Me.BVSettleDataGridView.ReadOnly = True
        Me.BVSettleDataGridView.RowHeadersVisible = False
        Me.BVSettleDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BVSettleDataGridView.Size = New System.Drawing.Size(234, 182)
        Me.BVSettleDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "BWID"
        Me.DataGridViewTextBoxColumn138.HeaderText = "BWID"
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        Me.DataGridViewTextBoxColumn138.ReadOnly = True
        Me.DataGridViewTextBoxColumn138.Visible = False
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "MasterVoucher"
        Me.DataGridViewTextBoxColumn139.HeaderText = "MasterVoucher"
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        Me.DataGridViewTextBoxColumn139.ReadOnly = True
        Me.DataGridViewTextBoxColumn139.Visible = False
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "MasterVCNo"
        Me.DataGridViewTextBoxColumn140.HeaderText = "MasterVCNo"
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        Me.DataGridViewTextBoxColumn140.ReadOnly = True
        Me.DataGridViewTextBoxColumn140.Visible = False
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "SettledVCType"
        Me.DataGridViewTextBoxColumn141.HeaderText = "SettledVCType"
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        Me.DataGridViewTextBoxColumn141.ReadOnly = True
        Me.DataGridViewTextBoxColumn141.Width = 70
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "SettledVCNo"
        Me.DataGridViewTextBoxColumn142.HeaderText = "SettledVCNo"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.ReadOnly = True
        Me.DataGridViewTextBoxColumn142.Width = 70
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "SettleAmount"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn143.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn143.HeaderText = "SettleAmount"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.ReadOnly = True
        Me.DataGridViewTextBoxColumn143.Width = 70
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "Branch"
        Me.DataGridViewTextBoxColumn144.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        Me.DataGridViewTextBoxColumn144.ReadOnly = True
        Me.DataGridViewTextBoxColumn144.Visible = False
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "SettledVCName"
        Me.DataGridViewTextBoxColumn145.HeaderText = "SettledVCName"
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        Me.DataGridViewTextBoxColumn145.ReadOnly = True
        Me.DataGridViewTextBoxColumn145.Visible = False
        '
        'BVSettleBindingSource
        '
        Me.BVSettleBindingSource.DataMember = "BVSettle"
        Me.BVSettleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(119, 443)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 15)
        Me.Label1.TabIndex = 22272
        Me.Label1.Text = "0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(12, 443)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 15)
        Me.Label4.TabIndex = 22273
        Me.Label4.Text = "Total : "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.LinkColor = System.Drawing.Color.White
        Me.LinkLabel4.Location = New System.Drawing.Point(10, 40)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(56, 13)
        Me.LinkLabel4.TabIndex = 22270
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "New Entry"
        Me.LinkLabel4.Visible = False
        '
        'ChqNoTxt
        '
        Me.ChqNoTxt.Location = New System.Drawing.Point(15, 170)
        Me.ChqNoTxt.Name = "ChqNoTxt"
        Me.ChqNoTxt.Size = New System.Drawing.Size(224, 20)
        Me.ChqNoTxt.TabIndex = 3
        '
        'TempVcno
        '
        Me.TempVcno.BackColor = System.Drawing.Color.DarkSlateGray
        Me.TempVcno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TempVcno.ForeColor = System.Drawing.Color.White
        Me.TempVcno.Location = New System.Drawing.Point(13, 569)
        Me.TempVcno.Name = "TempVcno"
        Me.TempVcno.Size = New System.Drawing.Size(100, 20)
        Me.TempVcno.TabIndex = 22248
        Me.TempVcno.Visible = False
        '
        'LoadBtn
        '
        Me.LoadBtn.BackColor = System.Drawing.Color.Teal
        Me.LoadBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LoadBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.LoadBtn.FlatAppearance.BorderSize = 0
        Me.LoadBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.LoadBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.LoadBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadBtn.ForeColor = System.Drawing.Color.White
        Me.LoadBtn.Location = New System.Drawing.Point(173, 14)
        Me.LoadBtn.Name = "LoadBtn"
        Me.LoadBtn.Size = New System.Drawing.Size(66, 23)
        Me.LoadBtn.TabIndex = 22247
        Me.LoadBtn.Text = "Load"
        Me.LoadBtn.UseVisualStyleBackColor = False
        '
        'VcNoTxt
        '
        Me.VcNoTxt.BackColor = System.Drawing.Color.Teal
        Me.VcNoTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.VcNoTxt.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VcNoTxt.ForeColor = System.Drawing.Color.White
        Me.VcNoTxt.Location = New System.Drawing.Point(61, 14)
        Me.VcNoTxt.Name = "VcNoTxt"
        Me.VcNoTxt.Size = New System.Drawing.Size(112, 23)
        Me.VcNoTxt.TabIndex = 22242
        Me.VcNoTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MoveBackBtn
        '
        Me.MoveBackBtn.BackColor = System.Drawing.Color.Teal
        Me.MoveBackBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MoveBackBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MoveBackBtn.FlatAppearance.BorderSize = 0
        Me.MoveBackBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.MoveBackBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.MoveBackBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MoveBackBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveBackBtn.ForeColor = System.Drawing.Color.White
        Me.MoveBackBtn.Location = New System.Drawing.Point(13, 14)
        Me.MoveBackBtn.Name = "MoveBackBtn"
        Me.MoveBackBtn.Size = New System.Drawing.Size(25, 23)
        Me.MoveBackBtn.TabIndex = 22245
        Me.MoveBackBtn.Text = "<"
        Me.MoveBackBtn.UseVisualStyleBackColor = False
        '
        'MoveForwordBtn
        '
        Me.MoveForwordBtn.BackColor = System.Drawing.Color.Teal
        Me.MoveForwordBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MoveForwordBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MoveForwordBtn.FlatAppearance.BorderSize = 0
        Me.MoveForwordBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.MoveForwordBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.MoveForwordBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MoveForwordBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveForwordBtn.ForeColor = System.Drawing.Color.White
        Me.MoveForwordBtn.Location = New System.Drawing.Point(37, 14)
        Me.MoveForwordBtn.Name = "MoveForwordBtn"
        Me.MoveForwordBtn.Size = New System.Drawing.Size(25, 23)
        Me.MoveForwordBtn.TabIndex = 22244
        Me.MoveForwordBtn.Text = ">"
        Me.MoveForwordBtn.UseVisualStyleBackColor = False
        '
        'Alter
        '
        Me.Alter.AutoSize = True
        Me.Alter.ForeColor = System.Drawing.Color.White
        Me.Alter.Location = New System.Drawing.Point(186, 39)
        Me.Alter.Name = "Alter"
        Me.Alter.Size = New System.Drawing.Size(47, 17)
        Me.Alter.TabIndex = 22246
        Me.Alter.Text = "Alter"
        Me.Alter.UseVisualStyleBackColor = True
        Me.Alter.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(12, 155)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(119, 13)
        Me.Label11.TabIndex = 381
        Me.Label11.Text = "ChequeNo / Reference"
        '
        'PostingDate
        '
        Me.PostingDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PostingDate.Location = New System.Drawing.Point(15, 124)
        Me.PostingDate.Name = "PostingDate"
        Me.PostingDate.Size = New System.Drawing.Size(224, 20)
        Me.PostingDate.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(12, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 13)
        Me.Label6.TabIndex = 327
        Me.Label6.Text = "Posting Date / Cheque Date"
        '
        'VCDate
        '
        Me.VCDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.VCDate.Location = New System.Drawing.Point(14, 75)
        Me.VCDate.Name = "VCDate"
        Me.VCDate.Size = New System.Drawing.Size(225, 20)
        Me.VCDate.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Date"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(PrintModeLabel)
        Me.GroupBox1.Controls.Add(Me.LastVcNoBTextBox)
        Me.GroupBox1.Controls.Add(Me.PrintModeTextBox)
        Me.GroupBox1.Controls.Add(Me.VoucherTypeLabel1)
        Me.GroupBox1.Controls.Add(VoucherTypeLabel)
        Me.GroupBox1.Controls.Add(Me.UsrPrmissDataGridView)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.TransaMade)
        Me.GroupBox1.Controls.Add(Me.VoucherSettingTBLDataGridView)
        Me.GroupBox1.Controls.Add(LastINVNoLabel)
        Me.GroupBox1.Controls.Add(Me.LastINVNoTextBox)
        Me.GroupBox1.Controls.Add(LedgerUnderLabel1)
        Me.GroupBox1.Controls.Add(Me.LedgerUnderTextBox1)
        Me.GroupBox1.Controls.Add(LedLedgerTypeLabel1)
        Me.GroupBox1.Controls.Add(Me.LedLedgerTypeTextBox1)
        Me.GroupBox1.Controls.Add(LedgerUnderLabel)
        Me.GroupBox1.Controls.Add(Me.LedgerUnderTextBox)
        Me.GroupBox1.Controls.Add(LedLedgerTypeLabel)
        Me.GroupBox1.Controls.Add(Me.LedLedgerTypeTextBox)
        Me.GroupBox1.Controls.Add(LedNameLabel1)
        Me.GroupBox1.Controls.Add(Me.LedNameTextBox1)
        Me.GroupBox1.Controls.Add(LedNameLabel)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Me.LedNameTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(362, 676)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(32, 14)
        Me.GroupBox1.TabIndex = 404
        Me.GroupBox1.TabStop = False
        '
        'LastVcNoBTextBox
        '
        Me.LastVcNoBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "LastVcNoB", True))
        Me.LastVcNoBTextBox.Location = New System.Drawing.Point(61, 304)
        Me.LastVcNoBTextBox.Name = "LastVcNoBTextBox"
        Me.LastVcNoBTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LastVcNoBTextBox.TabIndex = 22249
        '
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'PrintModeTextBox
        '
        Me.PrintModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "PrintMode", True))
        Me.PrintModeTextBox.Enabled = False
        Me.PrintModeTextBox.Location = New System.Drawing.Point(105, 249)
        Me.PrintModeTextBox.Name = "PrintModeTextBox"
        Me.PrintModeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrintModeTextBox.TabIndex = 561
        '
        'VoucherTypeLabel1
        '
        Me.VoucherTypeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "VoucherType", True))
        Me.VoucherTypeLabel1.Location = New System.Drawing.Point(108, 158)
        Me.VoucherTypeLabel1.Name = "VoucherTypeLabel1"
        Me.VoucherTypeLabel1.Size = New System.Drawing.Size(100, 23)
        Me.VoucherTypeLabel1.TabIndex = 22249
        Me.VoucherTypeLabel1.Text = "Label1"
        '
        'UsrPrmissDataGridView
        '
        Me.UsrPrmissDataGridView.AllowUserToAddRows = False
        Me.UsrPrmissDataGridView.AutoGenerateColumns = False
        Me.UsrPrmissDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UsrPrmissDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137})
        Me.UsrPrmissDataGridView.DataSource = Me.UsrPrmissBindingSource
        Me.UsrPrmissDataGridView.Location = New System.Drawing.Point(61, 148)
        Me.UsrPrmissDataGridView.Name = "UsrPrmissDataGridView"
        Me.UsrPrmissDataGridView.Size = New System.Drawing.Size(33, 121)
        Me.UsrPrmissDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "PrmID"
        Me.DataGridViewTextBoxColumn117.HeaderText = "PrmID"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.ReadOnly = True
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "PerUserName"
        Me.DataGridViewTextBoxColumn118.HeaderText = "PerUserName"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "PView"
        Me.DataGridViewTextBoxColumn119.HeaderText = "PView"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "PNew"
        Me.DataGridViewTextBoxColumn120.HeaderText = "PNew"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "PEdit"
        Me.DataGridViewTextBoxColumn121.HeaderText = "PEdit"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "PDelete"
        Me.DataGridViewTextBoxColumn122.HeaderText = "PDelete"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "PViewPrevious"
        Me.DataGridViewTextBoxColumn123.HeaderText = "PViewPrevious"
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "PPrint"
        Me.DataGridViewTextBoxColumn124.HeaderText = "PPrint"
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "POptions"
        Me.DataGridViewTextBoxColumn125.HeaderText = "POptions"
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "PImport"
        Me.DataGridViewTextBoxColumn126.HeaderText = "PImport"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "PAttach"
        Me.DataGridViewTextBoxColumn127.HeaderText = "PAttach"
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "PExtraAcc"
        Me.DataGridViewTextBoxColumn128.HeaderText = "PExtraAcc"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "PShowProfit"
        Me.DataGridViewTextBoxColumn129.HeaderText = "PShowProfit"
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "PBillWiseSettle"
        Me.DataGridViewTextBoxColumn130.HeaderText = "PBillWiseSettle"
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "PDateEdit"
        Me.DataGridViewTextBoxColumn131.HeaderText = "PDateEdit"
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "PItemDiscPer"
        Me.DataGridViewTextBoxColumn132.HeaderText = "PItemDiscPer"
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.DataPropertyName = "PItemDiscAmt"
        Me.DataGridViewTextBoxColumn133.HeaderText = "PItemDiscAmt"
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "PBillDiscAmt"
        Me.DataGridViewTextBoxColumn134.HeaderText = "PBillDiscAmt"
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.DataPropertyName = "PBillDiscPer"
        Me.DataGridViewTextBoxColumn135.HeaderText = "PBillDiscPer"
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "PVoucher"
        Me.DataGridViewTextBoxColumn136.HeaderText = "PVoucher"
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "PerType"
        Me.DataGridViewTextBoxColumn137.HeaderText = "PerType"
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        '
        'UsrPrmissBindingSource
        '
        Me.UsrPrmissBindingSource.DataMember = "UsrPrmiss"
        Me.UsrPrmissBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox4.Controls.Add(Me.LedgerMainTBLDataGridView1)
        Me.GroupBox4.Location = New System.Drawing.Point(111, 189)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(78, 16)
        Me.GroupBox4.TabIndex = 555
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "AcBalance"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(149, 22)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(130, 26)
        Me.DateTimePicker2.TabIndex = 553
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(13, 19)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(130, 26)
        Me.DateTimePicker1.TabIndex = 552
        Me.DateTimePicker1.Value = New Date(1800, 3, 25, 21, 57, 0, 0)
        '
        'LedgerMainTBLDataGridView1
        '
        Me.LedgerMainTBLDataGridView1.AllowUserToAddRows = False
        Me.LedgerMainTBLDataGridView1.AllowUserToDeleteRows = False
        Me.LedgerMainTBLDataGridView1.AutoGenerateColumns = False
        Me.LedgerMainTBLDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMainTBLDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LedLedgerNameDataGridViewTextBoxColumn, Me.LedDrDataGridViewTextBoxColumn, Me.LedCrDataGridViewTextBoxColumn})
        Me.LedgerMainTBLDataGridView1.DataSource = Me.LedgerMainTBLBindingSource
        Me.LedgerMainTBLDataGridView1.Location = New System.Drawing.Point(13, 34)
        Me.LedgerMainTBLDataGridView1.Name = "LedgerMainTBLDataGridView1"
        Me.LedgerMainTBLDataGridView1.ReadOnly = True
        Me.LedgerMainTBLDataGridView1.Size = New System.Drawing.Size(359, 74)
        Me.LedgerMainTBLDataGridView1.TabIndex = 0
        '
        'LedLedgerNameDataGridViewTextBoxColumn
        '
        Me.LedLedgerNameDataGridViewTextBoxColumn.DataPropertyName = "LedLedgerName"
        Me.LedLedgerNameDataGridViewTextBoxColumn.HeaderText = "LedLedgerName"
        Me.LedLedgerNameDataGridViewTextBoxColumn.Name = "LedLedgerNameDataGridViewTextBoxColumn"
        Me.LedLedgerNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LedDrDataGridViewTextBoxColumn
        '
        Me.LedDrDataGridViewTextBoxColumn.DataPropertyName = "LedDr"
        Me.LedDrDataGridViewTextBoxColumn.HeaderText = "LedDr"
        Me.LedDrDataGridViewTextBoxColumn.Name = "LedDrDataGridViewTextBoxColumn"
        Me.LedDrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LedCrDataGridViewTextBoxColumn
        '
        Me.LedCrDataGridViewTextBoxColumn.DataPropertyName = "LedCr"
        Me.LedCrDataGridViewTextBoxColumn.HeaderText = "LedCr"
        Me.LedCrDataGridViewTextBoxColumn.Name = "LedCrDataGridViewTextBoxColumn"
        Me.LedCrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TransaMade
        '
        Me.TransaMade.Location = New System.Drawing.Point(6, 81)
        Me.TransaMade.Name = "TransaMade"
        Me.TransaMade.Size = New System.Drawing.Size(100, 20)
        Me.TransaMade.TabIndex = 502
        '
        'VoucherSettingTBLDataGridView
        '
        Me.VoucherSettingTBLDataGridView.AllowUserToAddRows = False
        Me.VoucherSettingTBLDataGridView.AutoGenerateColumns = False
        Me.VoucherSettingTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VoucherSettingTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97})
        Me.VoucherSettingTBLDataGridView.DataSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherSettingTBLDataGridView.Location = New System.Drawing.Point(14, 111)
        Me.VoucherSettingTBLDataGridView.Name = "VoucherSettingTBLDataGridView"
        Me.VoucherSettingTBLDataGridView.Size = New System.Drawing.Size(27, 84)
        Me.VoucherSettingTBLDataGridView.TabIndex = 402
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "VcSetID"
        Me.DataGridViewTextBoxColumn16.HeaderText = "VcSetID"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "VoucherType"
        Me.DataGridViewTextBoxColumn17.HeaderText = "VoucherType"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "VoucherName"
        Me.DataGridViewTextBoxColumn18.HeaderText = "VoucherName"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "WSno"
        Me.DataGridViewTextBoxColumn19.HeaderText = "WSno"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "WItem"
        Me.DataGridViewTextBoxColumn20.HeaderText = "WItem"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "WDefLang"
        Me.DataGridViewTextBoxColumn21.HeaderText = "WDefLang"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "WItemCode"
        Me.DataGridViewTextBoxColumn22.HeaderText = "WItemCode"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "WBarCode"
        Me.DataGridViewTextBoxColumn23.HeaderText = "WBarCode"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "WMode"
        Me.DataGridViewTextBoxColumn24.HeaderText = "WMode"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "WUnit"
        Me.DataGridViewTextBoxColumn25.HeaderText = "WUnit"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "WCategory"
        Me.DataGridViewTextBoxColumn26.HeaderText = "WCategory"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "WManufacurer"
        Me.DataGridViewTextBoxColumn27.HeaderText = "WManufacurer"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "WRack"
        Me.DataGridViewTextBoxColumn28.HeaderText = "WRack"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "WBatchCode"
        Me.DataGridViewTextBoxColumn29.HeaderText = "WBatchCode"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "WExpDate"
        Me.DataGridViewTextBoxColumn30.HeaderText = "WExpDate"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "WTaxClass"
        Me.DataGridViewTextBoxColumn31.HeaderText = "WTaxClass"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "WTaxPer"
        Me.DataGridViewTextBoxColumn32.HeaderText = "WTaxPer"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "WQty"
        Me.DataGridViewTextBoxColumn33.HeaderText = "WQty"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "WRate"
        Me.DataGridViewTextBoxColumn34.HeaderText = "WRate"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "WDiscPerPerQty"
        Me.DataGridViewTextBoxColumn35.HeaderText = "WDiscPerPerQty"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "WDiscAmtPerQty"
        Me.DataGridViewTextBoxColumn36.HeaderText = "WDiscAmtPerQty"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "WTaxablePerQty"
        Me.DataGridViewTextBoxColumn37.HeaderText = "WTaxablePerQty"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "WTaxPerQty"
        Me.DataGridViewTextBoxColumn38.HeaderText = "WTaxPerQty"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "WWithTaxPerQty"
        Me.DataGridViewTextBoxColumn39.HeaderText = "WWithTaxPerQty"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "WSGSTPer"
        Me.DataGridViewTextBoxColumn40.HeaderText = "WSGSTPer"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "WSGSTAmt"
        Me.DataGridViewTextBoxColumn41.HeaderText = "WSGSTAmt"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "WCGSTPer"
        Me.DataGridViewTextBoxColumn42.HeaderText = "WCGSTPer"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "WCGSTAmt"
        Me.DataGridViewTextBoxColumn43.HeaderText = "WCGSTAmt"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "WIGSTPer"
        Me.DataGridViewTextBoxColumn44.HeaderText = "WIGSTPer"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "WIGSTAmt"
        Me.DataGridViewTextBoxColumn45.HeaderText = "WIGSTAmt"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "WCESSPer"
        Me.DataGridViewTextBoxColumn46.HeaderText = "WCESSPer"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "WCESSAmt"
        Me.DataGridViewTextBoxColumn47.HeaderText = "WCESSAmt"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "WGrandTotal"
        Me.DataGridViewTextBoxColumn48.HeaderText = "WGrandTotal"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "WDiscTotal"
        Me.DataGridViewTextBoxColumn49.HeaderText = "WDiscTotal"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "WTaxableTotal"
        Me.DataGridViewTextBoxColumn50.HeaderText = "WTaxableTotal"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "WTaxTotal"
        Me.DataGridViewTextBoxColumn51.HeaderText = "WTaxTotal"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "WNetAmt"
        Me.DataGridViewTextBoxColumn52.HeaderText = "WNetAmt"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "PrintMode"
        Me.DataGridViewTextBoxColumn53.HeaderText = "PrintMode"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "RestrictRePrint"
        Me.DataGridViewTextBoxColumn54.HeaderText = "RestrictRePrint"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "BillDiscount"
        Me.DataGridViewTextBoxColumn55.HeaderText = "BillDiscount"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "ItemDiscountPer"
        Me.DataGridViewTextBoxColumn56.HeaderText = "ItemDiscountPer"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "ItemDiscountAmt"
        Me.DataGridViewTextBoxColumn57.HeaderText = "ItemDiscountAmt"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "ZeroValueVoucherProcess"
        Me.DataGridViewTextBoxColumn58.HeaderText = "ZeroValueVoucherProcess"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "ChaingeVCDateAndTime"
        Me.DataGridViewTextBoxColumn59.HeaderText = "ChaingeVCDateAndTime"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Costing"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Costing"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "SMSAction"
        Me.DataGridViewTextBoxColumn61.HeaderText = "SMSAction"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "SMSText"
        Me.DataGridViewTextBoxColumn62.HeaderText = "SMSText"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "PartySelection"
        Me.DataGridViewTextBoxColumn63.HeaderText = "PartySelection"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "DefaultItemSearchMode"
        Me.DataGridViewTextBoxColumn64.HeaderText = "DefaultItemSearchMode"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "EditRate"
        Me.DataGridViewTextBoxColumn65.HeaderText = "EditRate"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "ZeroValueItemEntry"
        Me.DataGridViewTextBoxColumn66.HeaderText = "ZeroValueItemEntry"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "NegativeStockProcess"
        Me.DataGridViewTextBoxColumn67.HeaderText = "NegativeStockProcess"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "DefaultPrintTemplate"
        Me.DataGridViewTextBoxColumn68.HeaderText = "DefaultPrintTemplate"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "VoucherHead"
        Me.DataGridViewTextBoxColumn69.HeaderText = "VoucherHead"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "VCToHead"
        Me.DataGridViewTextBoxColumn70.HeaderText = "VCToHead"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "VCNoHead"
        Me.DataGridViewTextBoxColumn71.HeaderText = "VCNoHead"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "Prefix"
        Me.DataGridViewTextBoxColumn72.HeaderText = "Prefix"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "Suffix"
        Me.DataGridViewTextBoxColumn73.HeaderText = "Suffix"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "DefPriceList"
        Me.DataGridViewTextBoxColumn74.HeaderText = "DefPriceList"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "DefEmployee"
        Me.DataGridViewTextBoxColumn75.HeaderText = "DefEmployee"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "DefMOP"
        Me.DataGridViewTextBoxColumn76.HeaderText = "DefMOP"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "WSearchItemName"
        Me.DataGridViewTextBoxColumn77.HeaderText = "WSearchItemName"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "WSearchDefLang"
        Me.DataGridViewTextBoxColumn78.HeaderText = "WSearchDefLang"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "WSearchItemCode"
        Me.DataGridViewTextBoxColumn79.HeaderText = "WSearchItemCode"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "WSearchBarcode"
        Me.DataGridViewTextBoxColumn80.HeaderText = "WSearchBarcode"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "WSearchCost"
        Me.DataGridViewTextBoxColumn81.HeaderText = "WSearchCost"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "WSearchRetail"
        Me.DataGridViewTextBoxColumn82.HeaderText = "WSearchRetail"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "WSearchWholeSale"
        Me.DataGridViewTextBoxColumn83.HeaderText = "WSearchWholeSale"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "WSearchMRP"
        Me.DataGridViewTextBoxColumn84.HeaderText = "WSearchMRP"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "VoucherBranch"
        Me.DataGridViewTextBoxColumn85.HeaderText = "VoucherBranch"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "LastINVNo"
        Me.DataGridViewTextBoxColumn86.HeaderText = "LastINVNo"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "TandC"
        Me.DataGridViewTextBoxColumn87.HeaderText = "TandC"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "LastVcNoB"
        Me.DataGridViewTextBoxColumn88.HeaderText = "LastVcNoB"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "TaxCalcMode"
        Me.DataGridViewTextBoxColumn89.HeaderText = "TaxCalcMode"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "WItemDescription"
        Me.DataGridViewTextBoxColumn90.HeaderText = "WItemDescription"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "WImportingReference"
        Me.DataGridViewTextBoxColumn91.HeaderText = "WImportingReference"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "WPartyItemReference"
        Me.DataGridViewTextBoxColumn92.HeaderText = "WPartyItemReference"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "WWarranty"
        Me.DataGridViewTextBoxColumn93.HeaderText = "WWarranty"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "WCountryOfOrigin"
        Me.DataGridViewTextBoxColumn94.HeaderText = "WCountryOfOrigin"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "WCustomize1"
        Me.DataGridViewTextBoxColumn95.HeaderText = "WCustomize1"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "WCustomize2"
        Me.DataGridViewTextBoxColumn96.HeaderText = "WCustomize2"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "WCustomize3"
        Me.DataGridViewTextBoxColumn97.HeaderText = "WCustomize3"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'LastINVNoTextBox
        '
        Me.LastINVNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "LastINVNo", True))
        Me.LastINVNoTextBox.Location = New System.Drawing.Point(164, 98)
        Me.LastINVNoTextBox.Name = "LastINVNoTextBox"
        Me.LastINVNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LastINVNoTextBox.TabIndex = 403
        '
        'LedgerUnderTextBox1
        '
        Me.LedgerUnderTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedgerUnder", True))
        Me.LedgerUnderTextBox1.Location = New System.Drawing.Point(362, 74)
        Me.LedgerUnderTextBox1.Name = "LedgerUnderTextBox1"
        Me.LedgerUnderTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LedgerUnderTextBox1.TabIndex = 402
        '
        'LedgerHeadTblBindingSource1
        '
        Me.LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'LedLedgerTypeTextBox1
        '
        Me.LedLedgerTypeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedLedgerType", True))
        Me.LedLedgerTypeTextBox1.Location = New System.Drawing.Point(383, 48)
        Me.LedLedgerTypeTextBox1.Name = "LedLedgerTypeTextBox1"
        Me.LedLedgerTypeTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LedLedgerTypeTextBox1.TabIndex = 401
        '
        'LedgerUnderTextBox
        '
        Me.LedgerUnderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedgerUnder", True))
        Me.LedgerUnderTextBox.Location = New System.Drawing.Point(147, 62)
        Me.LedgerUnderTextBox.Name = "LedgerUnderTextBox"
        Me.LedgerUnderTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedgerUnderTextBox.TabIndex = 400
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedLedgerTypeTextBox
        '
        Me.LedLedgerTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedLedgerType", True))
        Me.LedLedgerTypeTextBox.Location = New System.Drawing.Point(108, 36)
        Me.LedLedgerTypeTextBox.Name = "LedLedgerTypeTextBox"
        Me.LedLedgerTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedLedgerTypeTextBox.TabIndex = 399
        '
        'LedNameTextBox1
        '
        Me.LedNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedName", True))
        Me.LedNameTextBox1.Location = New System.Drawing.Point(400, 22)
        Me.LedNameTextBox1.Name = "LedNameTextBox1"
        Me.LedNameTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LedNameTextBox1.TabIndex = 390
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn146})
        Me.DataGridView1.DataSource = Me.LedgerVoucherTBLBindingSource1
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.Location = New System.Drawing.Point(230, 135)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(164, 134)
        Me.DataGridView1.TabIndex = 501
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "LedSinID"
        Me.DataGridViewTextBoxColumn98.HeaderText = "LedSinID"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.ReadOnly = True
        Me.DataGridViewTextBoxColumn98.Visible = False
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn99.HeaderText = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.ReadOnly = True
        Me.DataGridViewTextBoxColumn99.Visible = False
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn100.HeaderText = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.ReadOnly = True
        Me.DataGridViewTextBoxColumn100.Visible = False
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "LedSinBranch"
        Me.DataGridViewTextBoxColumn101.HeaderText = "LedSinBranch"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.ReadOnly = True
        Me.DataGridViewTextBoxColumn101.Visible = False
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn102.HeaderText = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.ReadOnly = True
        Me.DataGridViewTextBoxColumn102.Visible = False
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn103.HeaderText = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.ReadOnly = True
        Me.DataGridViewTextBoxColumn103.Visible = False
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn104.HeaderText = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.ReadOnly = True
        Me.DataGridViewTextBoxColumn104.Visible = False
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "LedSinSno"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn105.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn105.HeaderText = "S No."
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.ReadOnly = True
        Me.DataGridViewTextBoxColumn105.Width = 75
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "LedSinCreditLedger"
        Me.DataGridViewTextBoxColumn106.HeaderText = "Cr Ledger"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.ReadOnly = True
        Me.DataGridViewTextBoxColumn106.Width = 225
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "LedSinDebitLedger"
        Me.DataGridViewTextBoxColumn107.HeaderText = "Dr Ledger"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.ReadOnly = True
        Me.DataGridViewTextBoxColumn107.Width = 225
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "LedSinGroup"
        Me.DataGridViewTextBoxColumn108.HeaderText = "LedSinGroup"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.ReadOnly = True
        Me.DataGridViewTextBoxColumn108.Visible = False
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "LedSinUnder"
        Me.DataGridViewTextBoxColumn109.HeaderText = "LedSinUnder"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.ReadOnly = True
        Me.DataGridViewTextBoxColumn109.Visible = False
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "LedSinNarration"
        Me.DataGridViewTextBoxColumn110.HeaderText = "Narration"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.ReadOnly = True
        Me.DataGridViewTextBoxColumn110.Width = 250
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "LedSinAmount"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.DataGridViewTextBoxColumn111.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn111.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.ReadOnly = True
        Me.DataGridViewTextBoxColumn111.Width = 150
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "LedSinInwords"
        Me.DataGridViewTextBoxColumn112.HeaderText = "LedSinInwords"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.ReadOnly = True
        Me.DataGridViewTextBoxColumn112.Visible = False
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "LedSinUser"
        Me.DataGridViewTextBoxColumn113.HeaderText = "LedSinUser"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.ReadOnly = True
        Me.DataGridViewTextBoxColumn113.Visible = False
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "LedSingGroupLed2"
        Me.DataGridViewTextBoxColumn114.HeaderText = "LedSingGroupLed2"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.ReadOnly = True
        Me.DataGridViewTextBoxColumn114.Visible = False
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "LedSingUnderLed2"
        Me.DataGridViewTextBoxColumn115.HeaderText = "LedSingUnderLed2"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.ReadOnly = True
        Me.DataGridViewTextBoxColumn115.Visible = False
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "LedSingChqNo"
        Me.DataGridViewTextBoxColumn116.HeaderText = "LedSingChqNo"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.ReadOnly = True
        Me.DataGridViewTextBoxColumn116.Visible = False
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "LedSinEmployee"
        Me.DataGridViewTextBoxColumn146.HeaderText = "LedSinEmployee"
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        Me.DataGridViewTextBoxColumn146.ReadOnly = True
        '
        'LedgerVoucherTBLBindingSource1
        '
        Me.LedgerVoucherTBLBindingSource1.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'LedNameTextBox
        '
        Me.LedNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedName", True))
        Me.LedNameTextBox.Location = New System.Drawing.Point(76, 10)
        Me.LedNameTextBox.Name = "LedNameTextBox"
        Me.LedNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedNameTextBox.TabIndex = 389
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(649, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 382
        Me.Label3.Text = "Description"
        '
        'LedgerCombo
        '
        Me.LedgerCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LedgerCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LedgerCombo.DataSource = Me.LedgerHeadTblBindingSource1
        Me.LedgerCombo.DisplayMember = "LedName"
        Me.LedgerCombo.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.LedgerCombo.FormattingEnabled = True
        Me.LedgerCombo.Location = New System.Drawing.Point(618, 80)
        Me.LedgerCombo.Name = "LedgerCombo"
        Me.LedgerCombo.Size = New System.Drawing.Size(350, 32)
        Me.LedgerCombo.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(734, 126)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 384
        Me.Label5.Text = "Amount"
        '
        'AddBtn
        '
        Me.AddBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AddBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AddBtn.FlatAppearance.BorderSize = 0
        Me.AddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddBtn.ForeColor = System.Drawing.Color.White
        Me.AddBtn.Location = New System.Drawing.Point(887, 117)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(81, 32)
        Me.AddBtn.TabIndex = 4
        Me.AddBtn.Text = "Add To List"
        Me.AddBtn.UseVisualStyleBackColor = False
        '
        'AmountTxt
        '
        Me.AmountTxt.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.AmountTxt.Location = New System.Drawing.Point(728, 117)
        Me.AmountTxt.Name = "AmountTxt"
        Me.AmountTxt.Size = New System.Drawing.Size(156, 32)
        Me.AmountTxt.TabIndex = 3
        Me.AmountTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DescriptionTxt
        '
        Me.DescriptionTxt.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.DescriptionTxt.Location = New System.Drawing.Point(259, 117)
        Me.DescriptionTxt.Name = "DescriptionTxt"
        Me.DescriptionTxt.Size = New System.Drawing.Size(459, 32)
        Me.DescriptionTxt.TabIndex = 2
        '
        'PayFromCombo
        '
        Me.PayFromCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.PayFromCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PayFromCombo.DataSource = Me.LedgerHeadTblBindingSource
        Me.PayFromCombo.DisplayMember = "LedName"
        Me.PayFromCombo.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.PayFromCombo.FormattingEnabled = True
        Me.PayFromCombo.Location = New System.Drawing.Point(259, 80)
        Me.PayFromCombo.Name = "PayFromCombo"
        Me.PayFromCombo.Size = New System.Drawing.Size(350, 32)
        Me.PayFromCombo.TabIndex = 0
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'MenuBtn
        '
        Me.MenuBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MenuBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MenuBtn.FlatAppearance.BorderSize = 0
        Me.MenuBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.MenuBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.MenuBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuBtn.ForeColor = System.Drawing.Color.White
        Me.MenuBtn.Image = CType(resources.GetObject("MenuBtn.Image"), System.Drawing.Image)
        Me.MenuBtn.Location = New System.Drawing.Point(926, 506)
        Me.MenuBtn.Name = "MenuBtn"
        Me.MenuBtn.Size = New System.Drawing.Size(45, 83)
        Me.MenuBtn.TabIndex = 388
        Me.MenuBtn.Text = "Menu"
        Me.MenuBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.MenuBtn.UseVisualStyleBackColor = False
        '
        'SaveBtn2
        '
        Me.SaveBtn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SaveBtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.SaveBtn2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SaveBtn2.FlatAppearance.BorderSize = 0
        Me.SaveBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SaveBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn2.ForeColor = System.Drawing.Color.White
        Me.SaveBtn2.Image = CType(resources.GetObject("SaveBtn2.Image"), System.Drawing.Image)
        Me.SaveBtn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SaveBtn2.Location = New System.Drawing.Point(816, 506)
        Me.SaveBtn2.Name = "SaveBtn2"
        Me.SaveBtn2.Size = New System.Drawing.Size(109, 83)
        Me.SaveBtn2.TabIndex = 386
        Me.SaveBtn2.Text = "Save  - F6"
        Me.SaveBtn2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SaveBtn2.UseVisualStyleBackColor = False
        '
        'BillAmountNet
        '
        Me.BillAmountNet.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BillAmountNet.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillAmountNet.ForeColor = System.Drawing.Color.White
        Me.BillAmountNet.Location = New System.Drawing.Point(602, 506)
        Me.BillAmountNet.Name = "BillAmountNet"
        Me.BillAmountNet.Size = New System.Drawing.Size(213, 83)
        Me.BillAmountNet.TabIndex = 387
        Me.BillAmountNet.Text = "0"
        Me.BillAmountNet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VcNote
        '
        Me.VcNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.VcNote.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VcNote.ForeColor = System.Drawing.Color.Khaki
        Me.VcNote.Location = New System.Drawing.Point(647, 30)
        Me.VcNote.Name = "VcNote"
        Me.VcNote.Size = New System.Drawing.Size(247, 14)
        Me.VcNote.TabIndex = 397
        Me.VcNote.Text = "Transactions"
        Me.VcNote.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(894, -1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(87, 45)
        Me.Button4.TabIndex = 395
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TittleHead
        '
        Me.TittleHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(647, -1)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(247, 31)
        Me.TittleHead.TabIndex = 396
        Me.TittleHead.Text = "Journal"
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VoucherSettingTBLTableAdapter
        '
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(332, 12)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(137, 20)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(980, 596)
        Me.ShapeContainer1.TabIndex = 399
        Me.ShapeContainer1.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(245, 155)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(847, 10)
        Me.Button1.TabIndex = 400
        Me.Button1.UseVisualStyleBackColor = False
        '
        'FormStrip
        '
        Me.FormStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormStrip.Controls.Add(Me.BllSettleBtn)
        Me.FormStrip.Controls.Add(Me.AttachDocBtn)
        Me.FormStrip.Controls.Add(Me.NewHeadBtn)
        Me.FormStrip.Controls.Add(Me.Button10)
        Me.FormStrip.Controls.Add(Me.Button9)
        Me.FormStrip.Controls.Add(Me.RemoveSelectedBtn)
        Me.FormStrip.Controls.Add(Me.DeleteInv)
        Me.FormStrip.Controls.Add(Me.RefreshBtn)
        Me.FormStrip.Location = New System.Drawing.Point(602, 210)
        Me.FormStrip.Name = "FormStrip"
        Me.FormStrip.Size = New System.Drawing.Size(369, 295)
        Me.FormStrip.TabIndex = 453
        Me.FormStrip.Visible = False
        '
        'BllSettleBtn
        '
        Me.BllSettleBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BllSettleBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BllSettleBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BllSettleBtn.FlatAppearance.BorderSize = 0
        Me.BllSettleBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.BllSettleBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.BllSettleBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BllSettleBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.BllSettleBtn.ForeColor = System.Drawing.Color.White
        Me.BllSettleBtn.Location = New System.Drawing.Point(0, 258)
        Me.BllSettleBtn.Name = "BllSettleBtn"
        Me.BllSettleBtn.Size = New System.Drawing.Size(371, 29)
        Me.BllSettleBtn.TabIndex = 342
        Me.BllSettleBtn.Text = "Bill Wise Settlement"
        Me.BllSettleBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BllSettleBtn.UseVisualStyleBackColor = False
        '
        'AttachDocBtn
        '
        Me.AttachDocBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AttachDocBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AttachDocBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AttachDocBtn.FlatAppearance.BorderSize = 0
        Me.AttachDocBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AttachDocBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AttachDocBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AttachDocBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AttachDocBtn.ForeColor = System.Drawing.Color.White
        Me.AttachDocBtn.Location = New System.Drawing.Point(-8, 223)
        Me.AttachDocBtn.Name = "AttachDocBtn"
        Me.AttachDocBtn.Size = New System.Drawing.Size(379, 29)
        Me.AttachDocBtn.TabIndex = 341
        Me.AttachDocBtn.Text = "Attach Document"
        Me.AttachDocBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AttachDocBtn.UseVisualStyleBackColor = False
        '
        'NewHeadBtn
        '
        Me.NewHeadBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.NewHeadBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NewHeadBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NewHeadBtn.FlatAppearance.BorderSize = 0
        Me.NewHeadBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.NewHeadBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewHeadBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewHeadBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.NewHeadBtn.ForeColor = System.Drawing.Color.White
        Me.NewHeadBtn.Location = New System.Drawing.Point(-8, 3)
        Me.NewHeadBtn.Name = "NewHeadBtn"
        Me.NewHeadBtn.Size = New System.Drawing.Size(379, 29)
        Me.NewHeadBtn.TabIndex = 340
        Me.NewHeadBtn.Text = "Create New Head"
        Me.NewHeadBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NewHeadBtn.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(-8, 39)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(379, 29)
        Me.Button10.TabIndex = 339
        Me.Button10.Text = "Voucher Options"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(-8, 112)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(379, 29)
        Me.Button9.TabIndex = 338
        Me.Button9.Text = "Re Print (F11)"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.UseVisualStyleBackColor = False
        '
        'RemoveSelectedBtn
        '
        Me.RemoveSelectedBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RemoveSelectedBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RemoveSelectedBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RemoveSelectedBtn.FlatAppearance.BorderSize = 0
        Me.RemoveSelectedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.RemoveSelectedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.RemoveSelectedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RemoveSelectedBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.RemoveSelectedBtn.ForeColor = System.Drawing.Color.White
        Me.RemoveSelectedBtn.Location = New System.Drawing.Point(-8, 186)
        Me.RemoveSelectedBtn.Name = "RemoveSelectedBtn"
        Me.RemoveSelectedBtn.Size = New System.Drawing.Size(379, 29)
        Me.RemoveSelectedBtn.TabIndex = 337
        Me.RemoveSelectedBtn.Text = "Remove Selected Row (Alt+Del)"
        Me.RemoveSelectedBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RemoveSelectedBtn.UseVisualStyleBackColor = False
        '
        'DeleteInv
        '
        Me.DeleteInv.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DeleteInv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DeleteInv.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DeleteInv.FlatAppearance.BorderSize = 0
        Me.DeleteInv.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DeleteInv.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DeleteInv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteInv.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.DeleteInv.ForeColor = System.Drawing.Color.White
        Me.DeleteInv.Location = New System.Drawing.Point(-8, 149)
        Me.DeleteInv.Name = "DeleteInv"
        Me.DeleteInv.Size = New System.Drawing.Size(379, 29)
        Me.DeleteInv.TabIndex = 336
        Me.DeleteInv.Text = "Delete Voucher (Ctrl+Del)"
        Me.DeleteInv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DeleteInv.UseVisualStyleBackColor = False
        '
        'RefreshBtn
        '
        Me.RefreshBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RefreshBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RefreshBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RefreshBtn.FlatAppearance.BorderSize = 0
        Me.RefreshBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.RefreshBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.RefreshBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.RefreshBtn.ForeColor = System.Drawing.Color.White
        Me.RefreshBtn.Location = New System.Drawing.Point(-8, 75)
        Me.RefreshBtn.Name = "RefreshBtn"
        Me.RefreshBtn.Size = New System.Drawing.Size(379, 29)
        Me.RefreshBtn.TabIndex = 335
        Me.RefreshBtn.Text = "Refresh  (F5)"
        Me.RefreshBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RefreshBtn.UseVisualStyleBackColor = False
        '
        'UsrPrmissTableAdapter
        '
        Me.UsrPrmissTableAdapter.ClearBeforeFill = True
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(382, 58)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(160, 20)
        Me.Button13.TabIndex = 557
        Me.Button13.Text = "0"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.UseVisualStyleBackColor = False
        '
        'BalanceBtn
        '
        Me.BalanceBtn.BackColor = System.Drawing.Color.White
        Me.BalanceBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BalanceBtn.FlatAppearance.BorderSize = 0
        Me.BalanceBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LemonChiffon
        Me.BalanceBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LemonChiffon
        Me.BalanceBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BalanceBtn.ForeColor = System.Drawing.Color.Black
        Me.BalanceBtn.Location = New System.Drawing.Point(543, 58)
        Me.BalanceBtn.Name = "BalanceBtn"
        Me.BalanceBtn.Size = New System.Drawing.Size(66, 20)
        Me.BalanceBtn.TabIndex = 556
        Me.BalanceBtn.Text = "< Balance"
        Me.BalanceBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BalanceBtn.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(713, 58)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(188, 20)
        Me.Button2.TabIndex = 559
        Me.Button2.Text = "0"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LemonChiffon
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LemonChiffon
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(902, 58)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(66, 20)
        Me.Button3.TabIndex = 558
        Me.Button3.Text = "< Balance"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'LedgerMainTBLTableAdapter
        '
        Me.LedgerMainTBLTableAdapter.ClearBeforeFill = True
        '
        'TimePicker
        '
        Me.TimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.TimePicker.Location = New System.Drawing.Point(525, 653)
        Me.TimePicker.Name = "TimePicker"
        Me.TimePicker.Size = New System.Drawing.Size(132, 20)
        Me.TimePicker.TabIndex = 560
        '
        'LedStatementLockStatusTextBox
        '
        Me.LedStatementLockStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedStatementLockStatus", True))
        Me.LedStatementLockStatusTextBox.Location = New System.Drawing.Point(167, 15)
        Me.LedStatementLockStatusTextBox.Name = "LedStatementLockStatusTextBox"
        Me.LedStatementLockStatusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedStatementLockStatusTextBox.TabIndex = 1
        '
        'LedStatementLockDateDateTimePicker
        '
        Me.LedStatementLockDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LedgerHeadTblBindingSource, "LedStatementLockDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, System.Windows.Forms.DateTimePicker.MinimumDateTime))
        Me.LedStatementLockDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.LedStatementLockDateDateTimePicker.Location = New System.Drawing.Point(167, 41)
        Me.LedStatementLockDateDateTimePicker.Name = "LedStatementLockDateDateTimePicker"
        Me.LedStatementLockDateDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.LedStatementLockDateDateTimePicker.TabIndex = 3
        '
        'LedStatementLockStatusTextBox1
        '
        Me.LedStatementLockStatusTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedStatementLockStatus", True))
        Me.LedStatementLockStatusTextBox1.Location = New System.Drawing.Point(167, 97)
        Me.LedStatementLockStatusTextBox1.Name = "LedStatementLockStatusTextBox1"
        Me.LedStatementLockStatusTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LedStatementLockStatusTextBox1.TabIndex = 1
        '
        'LedStatementLockDateDateTimePicker1
        '
        Me.LedStatementLockDateDateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LedgerHeadTblBindingSource1, "LedStatementLockDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, System.Windows.Forms.DateTimePicker.MinimumDateTime))
        Me.LedStatementLockDateDateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.LedStatementLockDateDateTimePicker1.Location = New System.Drawing.Point(167, 123)
        Me.LedStatementLockDateDateTimePicker1.Name = "LedStatementLockDateDateTimePicker1"
        Me.LedStatementLockDateDateTimePicker1.Size = New System.Drawing.Size(100, 20)
        Me.LedStatementLockDateDateTimePicker1.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(LedStatementLockDateLabel1)
        Me.GroupBox2.Controls.Add(Me.LedStatementLockDateDateTimePicker1)
        Me.GroupBox2.Controls.Add(LedStatementLockStatusLabel1)
        Me.GroupBox2.Controls.Add(Me.LedStatementLockStatusTextBox1)
        Me.GroupBox2.Controls.Add(LedStatementLockDateLabel)
        Me.GroupBox2.Controls.Add(Me.LedStatementLockDateDateTimePicker)
        Me.GroupBox2.Controls.Add(LedStatementLockStatusLabel)
        Me.GroupBox2.Controls.Add(Me.LedStatementLockStatusTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(195, 681)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(96, 15)
        Me.GroupBox2.TabIndex = 561
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "StatementLock"
        '
        'BVSettleTableAdapter
        '
        Me.BVSettleTableAdapter.ClearBeforeFill = True
        '
        'BillAsignedPNL
        '
        Me.BillAsignedPNL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BillAsignedPNL.Controls.Add(Me.Button6)
        Me.BillAsignedPNL.Controls.Add(Me.Label8)
        Me.BillAsignedPNL.Controls.Add(Me.Label9)
        Me.BillAsignedPNL.Controls.Add(Me.DataGridView2)
        Me.BillAsignedPNL.Controls.Add(Me.Label65)
        Me.BillAsignedPNL.Location = New System.Drawing.Point(225, 293)
        Me.BillAsignedPNL.Name = "BillAsignedPNL"
        Me.BillAsignedPNL.Size = New System.Drawing.Size(369, 246)
        Me.BillAsignedPNL.TabIndex = 564
        Me.BillAsignedPNL.Visible = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(305, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(64, 20)
        Me.Button6.TabIndex = 406
        Me.Button6.Text = "X"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Teal
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(199, 221)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 15)
        Me.Label8.TabIndex = 546
        Me.Label8.Text = "Total"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.CadetBlue
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(254, 221)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 15)
        Me.Label9.TabIndex = 545
        Me.Label9.Text = "0"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn304, Me.DataGridViewTextBoxColumn325, Me.DataGridViewTextBoxColumn326, Me.DataGridViewTextBoxColumn327, Me.DataGridViewTextBoxColumn328, Me.DataGridViewTextBoxColumn329, Me.DataGridViewTextBoxColumn330})
        Me.DataGridView2.DataSource = Me.BVSettleBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView2.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 51
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(367, 198)
        Me.DataGridView2.TabIndex = 1
        '
        'DataGridViewTextBoxColumn304
        '
        Me.DataGridViewTextBoxColumn304.DataPropertyName = "BWID"
        Me.DataGridViewTextBoxColumn304.HeaderText = "BWID"
        Me.DataGridViewTextBoxColumn304.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn304.Name = "DataGridViewTextBoxColumn304"
        Me.DataGridViewTextBoxColumn304.ReadOnly = True
        Me.DataGridViewTextBoxColumn304.Visible = False
        Me.DataGridViewTextBoxColumn304.Width = 125
        '
        'DataGridViewTextBoxColumn325
        '
        Me.DataGridViewTextBoxColumn325.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn325.DataPropertyName = "MasterVoucher"
        Me.DataGridViewTextBoxColumn325.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn325.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn325.Name = "DataGridViewTextBoxColumn325"
        Me.DataGridViewTextBoxColumn325.ReadOnly = True
        '
        'DataGridViewTextBoxColumn326
        '
        Me.DataGridViewTextBoxColumn326.DataPropertyName = "MasterVCNo"
        Me.DataGridViewTextBoxColumn326.HeaderText = "VC No"
        Me.DataGridViewTextBoxColumn326.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn326.Name = "DataGridViewTextBoxColumn326"
        Me.DataGridViewTextBoxColumn326.ReadOnly = True
        Me.DataGridViewTextBoxColumn326.Width = 80
        '
        'DataGridViewTextBoxColumn327
        '
        Me.DataGridViewTextBoxColumn327.DataPropertyName = "SettledVCType"
        Me.DataGridViewTextBoxColumn327.HeaderText = "Settled Vc"
        Me.DataGridViewTextBoxColumn327.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn327.Name = "DataGridViewTextBoxColumn327"
        Me.DataGridViewTextBoxColumn327.ReadOnly = True
        Me.DataGridViewTextBoxColumn327.Visible = False
        Me.DataGridViewTextBoxColumn327.Width = 125
        '
        'DataGridViewTextBoxColumn328
        '
        Me.DataGridViewTextBoxColumn328.DataPropertyName = "SettledVCNo"
        Me.DataGridViewTextBoxColumn328.HeaderText = "Settled VcNo"
        Me.DataGridViewTextBoxColumn328.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn328.Name = "DataGridViewTextBoxColumn328"
        Me.DataGridViewTextBoxColumn328.ReadOnly = True
        Me.DataGridViewTextBoxColumn328.Visible = False
        Me.DataGridViewTextBoxColumn328.Width = 125
        '
        'DataGridViewTextBoxColumn329
        '
        Me.DataGridViewTextBoxColumn329.DataPropertyName = "SettleAmount"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N3"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn329.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn329.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn329.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn329.Name = "DataGridViewTextBoxColumn329"
        Me.DataGridViewTextBoxColumn329.ReadOnly = True
        '
        'DataGridViewTextBoxColumn330
        '
        Me.DataGridViewTextBoxColumn330.DataPropertyName = "Branch"
        Me.DataGridViewTextBoxColumn330.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn330.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn330.Name = "DataGridViewTextBoxColumn330"
        Me.DataGridViewTextBoxColumn330.ReadOnly = True
        Me.DataGridViewTextBoxColumn330.Visible = False
        Me.DataGridViewTextBoxColumn330.Width = 125
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Teal
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(0, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(367, 20)
        Me.Label65.TabIndex = 22254
        Me.Label65.Text = "Bill Wise Settlement Details"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'loadclicktimer
        '
        Me.loadclicktimer.Interval = 1000
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(259, 58)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(127, 20)
        Me.Button5.TabIndex = 565
        Me.Button5.Text = "Credit"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(618, 58)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(104, 20)
        Me.Button7.TabIndex = 566
        Me.Button7.Text = "Debit"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "LedSinID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "LedSinID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn3.HeaderText = "LedSinVoucherType"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LedSinBranch"
        Me.DataGridViewTextBoxColumn4.HeaderText = "LedSinBranch"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn6.HeaderText = "LedSinVoucherDate"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn7.HeaderText = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'LedSinSno
        '
        Me.LedSinSno.DataPropertyName = "LedSinSno"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.LedSinSno.DefaultCellStyle = DataGridViewCellStyle11
        Me.LedSinSno.HeaderText = "S No."
        Me.LedSinSno.Name = "LedSinSno"
        Me.LedSinSno.ReadOnly = True
        Me.LedSinSno.Width = 60
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LedSinCreditLedger"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Cr Ledger"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 150
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LedSinDebitLedger"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Dr Ledger"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LedSinGroup"
        Me.DataGridViewTextBoxColumn10.HeaderText = "LedSinGroup"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LedSinUnder"
        Me.DataGridViewTextBoxColumn11.HeaderText = "LedSinUnder"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedSinNarration"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Narration"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LedSinAmount"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn13.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LedSinInwords"
        Me.DataGridViewTextBoxColumn14.HeaderText = "LedSinInwords"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LedSinUser"
        Me.DataGridViewTextBoxColumn15.HeaderText = "LedSinUser"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'LedSingGroupLed2
        '
        Me.LedSingGroupLed2.DataPropertyName = "LedSingGroupLed2"
        Me.LedSingGroupLed2.HeaderText = "LedSingGroupLed2"
        Me.LedSingGroupLed2.Name = "LedSingGroupLed2"
        Me.LedSingGroupLed2.ReadOnly = True
        Me.LedSingGroupLed2.Visible = False
        '
        'LedSingUnderLed2
        '
        Me.LedSingUnderLed2.DataPropertyName = "LedSingUnderLed2"
        Me.LedSingUnderLed2.HeaderText = "LedSingUnderLed2"
        Me.LedSingUnderLed2.Name = "LedSingUnderLed2"
        Me.LedSingUnderLed2.ReadOnly = True
        Me.LedSingUnderLed2.Visible = False
        '
        'LedSingChqNo
        '
        Me.LedSingChqNo.DataPropertyName = "LedSingChqNo"
        Me.LedSingChqNo.HeaderText = "LedSingChqNo"
        Me.LedSingChqNo.Name = "LedSingChqNo"
        Me.LedSingChqNo.ReadOnly = True
        Me.LedSingChqNo.Visible = False
        '
        'LedSinEmployee
        '
        Me.LedSinEmployee.DataPropertyName = "LedSinEmployee"
        Me.LedSinEmployee.HeaderText = "LedSinEmployee"
        Me.LedSinEmployee.Name = "LedSinEmployee"
        Me.LedSinEmployee.ReadOnly = True
        Me.LedSinEmployee.Visible = False
        '
        'Journalfrm3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(980, 596)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.BillAsignedPNL)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TimePicker)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.BalanceBtn)
        Me.Controls.Add(Me.FormStrip)
        Me.Controls.Add(Me.SaveBtn2)
        Me.Controls.Add(Me.MenuBtn)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.VcNote)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TittleHead)
        Me.Controls.Add(Me.BillAmountNet)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LedgerCombo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.AddBtn)
        Me.Controls.Add(Me.AmountTxt)
        Me.Controls.Add(Me.DescriptionTxt)
        Me.Controls.Add(Me.PayFromCombo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LedgerVoucherTBLDataGridView)
        Me.Controls.Add(Me.LedgerVoucherTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Journalfrm3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Journalfrm3"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerVoucherTBLBindingNavigator.ResumeLayout(False)
        Me.LedgerVoucherTBLBindingNavigator.PerformLayout()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.LedgerHeadTblBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BVSettleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BVSettleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrPrmissDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.LedgerMainTBLDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FormStrip.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.BillAsignedPNL.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
