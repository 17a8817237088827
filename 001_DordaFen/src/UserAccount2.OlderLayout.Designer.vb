Imports System.ComponentModel
Partial Class UserAccount2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim PrmIDLabel As System.Windows.Forms.Label
        Dim PerUserNameLabel As System.Windows.Forms.Label
        Dim PViewLabel As System.Windows.Forms.Label
        Dim PNewLabel As System.Windows.Forms.Label
        Dim PEditLabel As System.Windows.Forms.Label
        Dim PDeleteLabel As System.Windows.Forms.Label
        Dim PViewPreviousLabel As System.Windows.Forms.Label
        Dim PPrintLabel As System.Windows.Forms.Label
        Dim POptionsLabel As System.Windows.Forms.Label
        Dim PImportLabel As System.Windows.Forms.Label
        Dim PAttachLabel As System.Windows.Forms.Label
        Dim PExtraAccLabel As System.Windows.Forms.Label
        Dim PShowProfitLabel As System.Windows.Forms.Label
        Dim PBillWiseSettleLabel As System.Windows.Forms.Label
        Dim PDateEditLabel As System.Windows.Forms.Label
        Dim PItemDiscPerLabel As System.Windows.Forms.Label
        Dim PItemDiscAmtLabel As System.Windows.Forms.Label
        Dim PBillDiscAmtLabel As System.Windows.Forms.Label
        Dim PBillDiscPerLabel As System.Windows.Forms.Label
        Dim PVoucherLabel As System.Windows.Forms.Label
        Dim UserNameLabel As System.Windows.Forms.Label
        Dim PerTypeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserAccount2))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.UserAcc2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserAcc2TableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.UsrPrmissTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter()
        Me.UserAcc2BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.UserAcc2BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.UserAcc2DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Password = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserRoll = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsrBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AllowedPC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchAccess = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsrPin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsrPrmissBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsrPrmissDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SavBtn = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.pintxt = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.BranchAccCmb = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PcnameTXT = New System.Windows.Forms.TextBox()
        Me.SvBtn = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.BranchTxt = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RollTxt = New System.Windows.Forms.ComboBox()
        Me.PassTxt = New System.Windows.Forms.TextBox()
        Me.UnameTxt = New System.Windows.Forms.TextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.JournalSaveBtn = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UsrPrmissBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DashSaveBtn = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UsrPrmissBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.UsrPinTextBox = New System.Windows.Forms.TextBox()
        Me.BranchAccessComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.AllowedPCTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.UsrBranchComboBox = New System.Windows.Forms.ComboBox()
        Me.UserRollComboBox = New System.Windows.Forms.ComboBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.UserNameTextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UsrPrmissBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button9 = New System.Windows.Forms.Button()
        Me.UserAcc2BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PerTypeTextBox = New System.Windows.Forms.TextBox()
        Me.PrmIDTextBox = New System.Windows.Forms.TextBox()
        Me.PerUserNameTextBox = New System.Windows.Forms.TextBox()
        Me.PViewTextBox = New System.Windows.Forms.TextBox()
        Me.PNewTextBox = New System.Windows.Forms.TextBox()
        Me.PEditTextBox = New System.Windows.Forms.TextBox()
        Me.PDeleteTextBox = New System.Windows.Forms.TextBox()
        Me.PViewPreviousTextBox = New System.Windows.Forms.TextBox()
        Me.PPrintTextBox = New System.Windows.Forms.TextBox()
        Me.POptionsTextBox = New System.Windows.Forms.TextBox()
        Me.PImportTextBox = New System.Windows.Forms.TextBox()
        Me.PAttachTextBox = New System.Windows.Forms.TextBox()
        Me.PExtraAccTextBox = New System.Windows.Forms.TextBox()
        Me.PShowProfitTextBox = New System.Windows.Forms.TextBox()
        Me.PBillWiseSettleTextBox = New System.Windows.Forms.TextBox()
        Me.PDateEditTextBox = New System.Windows.Forms.TextBox()
        Me.PItemDiscPerTextBox = New System.Windows.Forms.TextBox()
        Me.PItemDiscAmtTextBox = New System.Windows.Forms.TextBox()
        Me.PBillDiscAmtTextBox = New System.Windows.Forms.TextBox()
        Me.PBillDiscPerTextBox = New System.Windows.Forms.TextBox()
        Me.PVoucherTextBox = New System.Windows.Forms.TextBox()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.NewUsr = New System.Windows.Forms.Button()
        Me.PermiBtn = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.VoucherNamesTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VoucherNamesTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherNamesTBLTableAdapter()
        Me.VoucherNamesTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        PrmIDLabel = New System.Windows.Forms.Label()
        PerUserNameLabel = New System.Windows.Forms.Label()
        PViewLabel = New System.Windows.Forms.Label()
        PNewLabel = New System.Windows.Forms.Label()
        PEditLabel = New System.Windows.Forms.Label()
        PDeleteLabel = New System.Windows.Forms.Label()
        PViewPreviousLabel = New System.Windows.Forms.Label()
        PPrintLabel = New System.Windows.Forms.Label()
        POptionsLabel = New System.Windows.Forms.Label()
        PImportLabel = New System.Windows.Forms.Label()
        PAttachLabel = New System.Windows.Forms.Label()
        PExtraAccLabel = New System.Windows.Forms.Label()
        PShowProfitLabel = New System.Windows.Forms.Label()
        PBillWiseSettleLabel = New System.Windows.Forms.Label()
        PDateEditLabel = New System.Windows.Forms.Label()
        PItemDiscPerLabel = New System.Windows.Forms.Label()
        PItemDiscAmtLabel = New System.Windows.Forms.Label()
        PBillDiscAmtLabel = New System.Windows.Forms.Label()
        PBillDiscPerLabel = New System.Windows.Forms.Label()
        PVoucherLabel = New System.Windows.Forms.Label()
        UserNameLabel = New System.Windows.Forms.Label()
        PerTypeLabel = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserAcc2BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UserAcc2BindingNavigator.SuspendLayout()
        CType(Me.UserAcc2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrPrmissDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrPrmissBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrPrmissBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrPrmissBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserAcc2BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.VoucherNamesTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherNamesTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrmIDLabel
        '
        PrmIDLabel.AutoSize = True
        PrmIDLabel.Location = New System.Drawing.Point(21, 17)
        PrmIDLabel.Name = "PrmIDLabel"
        PrmIDLabel.Size = New System.Drawing.Size(42, 13)
        PrmIDLabel.TabIndex = 354
        PrmIDLabel.Text = "Prm ID:"
        '
        'PerUserNameLabel
        '
        PerUserNameLabel.AutoSize = True
        PerUserNameLabel.Location = New System.Drawing.Point(21, 43)
        PerUserNameLabel.Name = "PerUserNameLabel"
        PerUserNameLabel.Size = New System.Drawing.Size(82, 13)
        PerUserNameLabel.TabIndex = 356
        PerUserNameLabel.Text = "Per User Name:"
        '
        'PViewLabel
        '
        PViewLabel.AutoSize = True
        PViewLabel.Location = New System.Drawing.Point(21, 69)
        PViewLabel.Name = "PViewLabel"
        PViewLabel.Size = New System.Drawing.Size(40, 13)
        PViewLabel.TabIndex = 358
        PViewLabel.Text = "PView:"
        '
        'PNewLabel
        '
        PNewLabel.AutoSize = True
        PNewLabel.Location = New System.Drawing.Point(21, 95)
        PNewLabel.Name = "PNewLabel"
        PNewLabel.Size = New System.Drawing.Size(39, 13)
        PNewLabel.TabIndex = 360
        PNewLabel.Text = "PNew:"
        '
        'PEditLabel
        '
        PEditLabel.AutoSize = True
        PEditLabel.Location = New System.Drawing.Point(21, 121)
        PEditLabel.Name = "PEditLabel"
        PEditLabel.Size = New System.Drawing.Size(35, 13)
        PEditLabel.TabIndex = 362
        PEditLabel.Text = "PEdit:"
        '
        'PDeleteLabel
        '
        PDeleteLabel.AutoSize = True
        PDeleteLabel.Location = New System.Drawing.Point(21, 147)
        PDeleteLabel.Name = "PDeleteLabel"
        PDeleteLabel.Size = New System.Drawing.Size(48, 13)
        PDeleteLabel.TabIndex = 364
        PDeleteLabel.Text = "PDelete:"
        '
        'PViewPreviousLabel
        '
        PViewPreviousLabel.AutoSize = True
        PViewPreviousLabel.Location = New System.Drawing.Point(21, 173)
        PViewPreviousLabel.Name = "PViewPreviousLabel"
        PViewPreviousLabel.Size = New System.Drawing.Size(84, 13)
        PViewPreviousLabel.TabIndex = 366
        PViewPreviousLabel.Text = "PView Previous:"
        '
        'PPrintLabel
        '
        PPrintLabel.AutoSize = True
        PPrintLabel.Location = New System.Drawing.Point(21, 199)
        PPrintLabel.Name = "PPrintLabel"
        PPrintLabel.Size = New System.Drawing.Size(38, 13)
        PPrintLabel.TabIndex = 368
        PPrintLabel.Text = "PPrint:"
        '
        'POptionsLabel
        '
        POptionsLabel.AutoSize = True
        POptionsLabel.Location = New System.Drawing.Point(21, 225)
        POptionsLabel.Name = "POptionsLabel"
        POptionsLabel.Size = New System.Drawing.Size(53, 13)
        POptionsLabel.TabIndex = 370
        POptionsLabel.Text = "POptions:"
        '
        'PImportLabel
        '
        PImportLabel.AutoSize = True
        PImportLabel.Location = New System.Drawing.Point(21, 251)
        PImportLabel.Name = "PImportLabel"
        PImportLabel.Size = New System.Drawing.Size(46, 13)
        PImportLabel.TabIndex = 372
        PImportLabel.Text = "PImport:"
        '
        'PAttachLabel
        '
        PAttachLabel.AutoSize = True
        PAttachLabel.Location = New System.Drawing.Point(21, 277)
        PAttachLabel.Name = "PAttachLabel"
        PAttachLabel.Size = New System.Drawing.Size(48, 13)
        PAttachLabel.TabIndex = 374
        PAttachLabel.Text = "PAttach:"
        '
        'PExtraAccLabel
        '
        PExtraAccLabel.AutoSize = True
        PExtraAccLabel.Location = New System.Drawing.Point(21, 303)
        PExtraAccLabel.Name = "PExtraAccLabel"
        PExtraAccLabel.Size = New System.Drawing.Size(63, 13)
        PExtraAccLabel.TabIndex = 376
        PExtraAccLabel.Text = "PExtra Acc:"
        '
        'PShowProfitLabel
        '
        PShowProfitLabel.AutoSize = True
        PShowProfitLabel.Location = New System.Drawing.Point(21, 329)
        PShowProfitLabel.Name = "PShowProfitLabel"
        PShowProfitLabel.Size = New System.Drawing.Size(71, 13)
        PShowProfitLabel.TabIndex = 378
        PShowProfitLabel.Text = "PShow Profit:"
        '
        'PBillWiseSettleLabel
        '
        PBillWiseSettleLabel.AutoSize = True
        PBillWiseSettleLabel.Location = New System.Drawing.Point(21, 355)
        PBillWiseSettleLabel.Name = "PBillWiseSettleLabel"
        PBillWiseSettleLabel.Size = New System.Drawing.Size(87, 13)
        PBillWiseSettleLabel.TabIndex = 380
        PBillWiseSettleLabel.Text = "PBill Wise Settle:"
        '
        'PDateEditLabel
        '
        PDateEditLabel.AutoSize = True
        PDateEditLabel.Location = New System.Drawing.Point(21, 381)
        PDateEditLabel.Name = "PDateEditLabel"
        PDateEditLabel.Size = New System.Drawing.Size(61, 13)
        PDateEditLabel.TabIndex = 382
        PDateEditLabel.Text = "PDate Edit:"
        '
        'PItemDiscPerLabel
        '
        PItemDiscPerLabel.AutoSize = True
        PItemDiscPerLabel.Location = New System.Drawing.Point(21, 407)
        PItemDiscPerLabel.Name = "PItemDiscPerLabel"
        PItemDiscPerLabel.Size = New System.Drawing.Size(80, 13)
        PItemDiscPerLabel.TabIndex = 384
        PItemDiscPerLabel.Text = "PItem Disc Per:"
        '
        'PItemDiscAmtLabel
        '
        PItemDiscAmtLabel.AutoSize = True
        PItemDiscAmtLabel.Location = New System.Drawing.Point(21, 433)
        PItemDiscAmtLabel.Name = "PItemDiscAmtLabel"
        PItemDiscAmtLabel.Size = New System.Drawing.Size(82, 13)
        PItemDiscAmtLabel.TabIndex = 386
        PItemDiscAmtLabel.Text = "PItem Disc Amt:"
        '
        'PBillDiscAmtLabel
        '
        PBillDiscAmtLabel.AutoSize = True
        PBillDiscAmtLabel.Location = New System.Drawing.Point(21, 459)
        PBillDiscAmtLabel.Name = "PBillDiscAmtLabel"
        PBillDiscAmtLabel.Size = New System.Drawing.Size(75, 13)
        PBillDiscAmtLabel.TabIndex = 388
        PBillDiscAmtLabel.Text = "PBill Disc Amt:"
        '
        'PBillDiscPerLabel
        '
        PBillDiscPerLabel.AutoSize = True
        PBillDiscPerLabel.Location = New System.Drawing.Point(21, 485)
        PBillDiscPerLabel.Name = "PBillDiscPerLabel"
        PBillDiscPerLabel.Size = New System.Drawing.Size(73, 13)
        PBillDiscPerLabel.TabIndex = 390
        PBillDiscPerLabel.Text = "PBill Disc Per:"
        '
        'PVoucherLabel
        '
        PVoucherLabel.AutoSize = True
        PVoucherLabel.Location = New System.Drawing.Point(217, 24)
        PVoucherLabel.Name = "PVoucherLabel"
        PVoucherLabel.Size = New System.Drawing.Size(57, 13)
        PVoucherLabel.TabIndex = 392
        PVoucherLabel.Text = "PVoucher:"
        '
        'UserNameLabel
        '
        UserNameLabel.AutoSize = True
        UserNameLabel.Location = New System.Drawing.Point(1286, 241)
        UserNameLabel.Name = "UserNameLabel"
        UserNameLabel.Size = New System.Drawing.Size(63, 13)
        UserNameLabel.TabIndex = 0
        UserNameLabel.Text = "User Name:"
        '
        'PerTypeLabel
        '
        PerTypeLabel.AutoSize = True
        PerTypeLabel.Location = New System.Drawing.Point(217, 62)
        PerTypeLabel.Name = "PerTypeLabel"
        PerTypeLabel.Size = New System.Drawing.Size(53, 13)
        PerTypeLabel.TabIndex = 393
        PerTypeLabel.Text = "Per Type:"
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UserAcc2BindingSource
        '
        Me.UserAcc2BindingSource.DataMember = "UserAcc2"
        Me.UserAcc2BindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'UserAcc2TableAdapter
        '
        Me.UserAcc2TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.UserAcc2TableAdapter = Me.UserAcc2TableAdapter
        Me.TableAdapterManager.UsrPrmissTableAdapter = Me.UsrPrmissTableAdapter
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        Me.TableAdapterManager.WIPCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.WIPNotesTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'UsrPrmissTableAdapter
        '
        Me.UsrPrmissTableAdapter.ClearBeforeFill = True
        '
        'UserAcc2BindingNavigator
        '
        Me.UserAcc2BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.UserAcc2BindingNavigator.BindingSource = Me.UserAcc2BindingSource
        Me.UserAcc2BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UserAcc2BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.UserAcc2BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.UserAcc2BindingNavigatorSaveItem})
        Me.UserAcc2BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UserAcc2BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UserAcc2BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UserAcc2BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UserAcc2BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UserAcc2BindingNavigator.Name = "UserAcc2BindingNavigator"
        Me.UserAcc2BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UserAcc2BindingNavigator.Size = New System.Drawing.Size(1155, 25)
        Me.UserAcc2BindingNavigator.TabIndex = 0
        Me.UserAcc2BindingNavigator.Text = "BindingNavigator1"
        Me.UserAcc2BindingNavigator.Visible = False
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
        'UserAcc2BindingNavigatorSaveItem
        '
        Me.UserAcc2BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UserAcc2BindingNavigatorSaveItem.Image = CType(resources.GetObject("UserAcc2BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UserAcc2BindingNavigatorSaveItem.Name = "UserAcc2BindingNavigatorSaveItem"
        Me.UserAcc2BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.UserAcc2BindingNavigatorSaveItem.Text = "Save Data"
        '
        'UserAcc2DataGridView
        '
        Me.UserAcc2DataGridView.AllowUserToAddRows = False
        Me.UserAcc2DataGridView.AllowUserToDeleteRows = False
        Me.UserAcc2DataGridView.AutoGenerateColumns = False
        Me.UserAcc2DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.UserAcc2DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UserAcc2DataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.UserAcc2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UserAcc2DataGridView.ColumnHeadersVisible = False
        Me.UserAcc2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.Password, Me.UserRoll, Me.UsrBranch, Me.AllowedPC, Me.BranchAccess, Me.UsrPin})
        Me.UserAcc2DataGridView.DataSource = Me.UserAcc2BindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UserAcc2DataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.UserAcc2DataGridView.Location = New System.Drawing.Point(13, 52)
        Me.UserAcc2DataGridView.Name = "UserAcc2DataGridView"
        Me.UserAcc2DataGridView.ReadOnly = True
        Me.UserAcc2DataGridView.RowHeadersVisible = False
        Me.UserAcc2DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.UserAcc2DataGridView.Size = New System.Drawing.Size(271, 253)
        Me.UserAcc2DataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "UserName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "UserName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'Password
        '
        Me.Password.DataPropertyName = "Password"
        Me.Password.HeaderText = "Password"
        Me.Password.Name = "Password"
        Me.Password.ReadOnly = True
        Me.Password.Visible = False
        '
        'UserRoll
        '
        Me.UserRoll.DataPropertyName = "UserRoll"
        Me.UserRoll.HeaderText = "UserRoll"
        Me.UserRoll.Name = "UserRoll"
        Me.UserRoll.ReadOnly = True
        Me.UserRoll.Visible = False
        '
        'UsrBranch
        '
        Me.UsrBranch.DataPropertyName = "UsrBranch"
        Me.UsrBranch.HeaderText = "UsrBranch"
        Me.UsrBranch.Name = "UsrBranch"
        Me.UsrBranch.ReadOnly = True
        '
        'AllowedPC
        '
        Me.AllowedPC.DataPropertyName = "AllowedPC"
        Me.AllowedPC.HeaderText = "AllowedPC"
        Me.AllowedPC.Name = "AllowedPC"
        Me.AllowedPC.ReadOnly = True
        Me.AllowedPC.Visible = False
        '
        'BranchAccess
        '
        Me.BranchAccess.DataPropertyName = "BranchAccess"
        Me.BranchAccess.HeaderText = "BranchAccess"
        Me.BranchAccess.Name = "BranchAccess"
        Me.BranchAccess.ReadOnly = True
        Me.BranchAccess.Visible = False
        '
        'UsrPin
        '
        Me.UsrPin.DataPropertyName = "UsrPin"
        Me.UsrPin.HeaderText = "UsrPin"
        Me.UsrPin.Name = "UsrPin"
        Me.UsrPin.ReadOnly = True
        Me.UsrPin.Visible = False
        '
        'UsrPrmissBindingSource
        '
        Me.UsrPrmissBindingSource.DataMember = "UsrPrmiss"
        Me.UsrPrmissBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'UsrPrmissDataGridView
        '
        Me.UsrPrmissDataGridView.AllowUserToAddRows = False
        Me.UsrPrmissDataGridView.AllowUserToDeleteRows = False
        Me.UsrPrmissDataGridView.AutoGenerateColumns = False
        Me.UsrPrmissDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.UsrPrmissDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UsrPrmissDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.UsrPrmissDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.UsrPrmissDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UsrPrmissDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.UsrPrmissDataGridView.DataSource = Me.UsrPrmissBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UsrPrmissDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.UsrPrmissDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.UsrPrmissDataGridView.Name = "UsrPrmissDataGridView"
        Me.UsrPrmissDataGridView.RowHeadersVisible = False
        Me.UsrPrmissDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.UsrPrmissDataGridView.Size = New System.Drawing.Size(920, 520)
        Me.UsrPrmissDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "PVoucher"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 130
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PView"
        Me.DataGridViewTextBoxColumn4.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn4.HeaderText = "View"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn4.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn4.Width = 45
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "PNew"
        Me.DataGridViewTextBoxColumn5.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn5.HeaderText = "New"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn5.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn5.Width = 45
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "PEdit"
        Me.DataGridViewTextBoxColumn6.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Edit"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn6.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn6.Width = 45
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "PDelete"
        Me.DataGridViewTextBoxColumn7.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Delete"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn7.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn7.Width = 45
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PViewPrevious"
        Me.DataGridViewTextBoxColumn8.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ViewPrevious"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn8.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn8.Width = 45
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PPrint"
        Me.DataGridViewTextBoxColumn9.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Print"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn9.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn9.Width = 45
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "POptions"
        Me.DataGridViewTextBoxColumn10.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Option"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn10.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn10.Width = 45
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PImport"
        Me.DataGridViewTextBoxColumn11.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Import"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn11.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn11.Width = 45
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "PAttach"
        Me.DataGridViewTextBoxColumn12.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn12.HeaderText = "AttachDoc"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn12.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn12.Width = 45
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "PExtraAcc"
        Me.DataGridViewTextBoxColumn13.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn13.HeaderText = "ExtraAcc"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn13.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn13.Width = 45
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PShowProfit"
        Me.DataGridViewTextBoxColumn14.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn14.HeaderText = "ShowProfit"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn14.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn14.Width = 45
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "PBillWiseSettle"
        Me.DataGridViewTextBoxColumn15.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn15.HeaderText = "BillWiseSettle"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn15.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn15.Width = 45
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "PDateEdit"
        Me.DataGridViewTextBoxColumn16.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn16.HeaderText = "EditDate"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn16.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn16.Width = 45
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "PItemDiscPer"
        Me.DataGridViewTextBoxColumn17.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Disc %"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn17.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn17.Width = 45
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "PItemDiscAmt"
        Me.DataGridViewTextBoxColumn18.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Disc Amt"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn18.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn18.Width = 45
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "PBillDiscAmt"
        Me.DataGridViewTextBoxColumn19.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn19.HeaderText = "BillDiscAmt "
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn19.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn19.Width = 45
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "PBillDiscPer"
        Me.DataGridViewTextBoxColumn20.FalseValue = "Block"
        Me.DataGridViewTextBoxColumn20.HeaderText = "BillDisc %"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn20.TrueValue = "Allow"
        Me.DataGridViewTextBoxColumn20.Width = 45
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(289, 22)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(941, 593)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SavBtn)
        Me.TabPage1.Controls.Add(Me.UsrPrmissDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(933, 564)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Vouchers"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SavBtn
        '
        Me.SavBtn.BackColor = System.Drawing.Color.Teal
        Me.SavBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SavBtn.FlatAppearance.BorderSize = 0
        Me.SavBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SavBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SavBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavBtn.ForeColor = System.Drawing.Color.White
        Me.SavBtn.Location = New System.Drawing.Point(6, 532)
        Me.SavBtn.Name = "SavBtn"
        Me.SavBtn.Size = New System.Drawing.Size(132, 26)
        Me.SavBtn.TabIndex = 397
        Me.SavBtn.Text = "Save"
        Me.SavBtn.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.pintxt)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.BranchAccCmb)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.PcnameTXT)
        Me.TabPage2.Controls.Add(Me.SvBtn)
        Me.TabPage2.Controls.Add(Me.Button25)
        Me.TabPage2.Controls.Add(Me.Button24)
        Me.TabPage2.Controls.Add(Me.Button23)
        Me.TabPage2.Controls.Add(Me.Button20)
        Me.TabPage2.Controls.Add(Me.BranchTxt)
        Me.TabPage2.Controls.Add(Me.RollTxt)
        Me.TabPage2.Controls.Add(Me.PassTxt)
        Me.TabPage2.Controls.Add(Me.UnameTxt)
        Me.TabPage2.Controls.Add(Me.ComboBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(933, 564)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "New"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'pintxt
        '
        Me.pintxt.Location = New System.Drawing.Point(399, 210)
        Me.pintxt.Name = "pintxt"
        Me.pintxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.pintxt.Size = New System.Drawing.Size(266, 20)
        Me.pintxt.TabIndex = 405
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(279, 210)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(121, 20)
        Me.Button10.TabIndex = 404
        Me.Button10.Text = "PIN"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'BranchAccCmb
        '
        Me.BranchAccCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchAccCmb.FormattingEnabled = True
        Me.BranchAccCmb.Items.AddRange(New Object() {"All Branches", "Selected Branch Only"})
        Me.BranchAccCmb.Location = New System.Drawing.Point(539, 271)
        Me.BranchAccCmb.Name = "BranchAccCmb"
        Me.BranchAccCmb.Size = New System.Drawing.Size(126, 21)
        Me.BranchAccCmb.TabIndex = 403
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
        Me.Button1.Location = New System.Drawing.Point(279, 304)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 47)
        Me.Button1.TabIndex = 122
        Me.Button1.Text = "Assigned PC"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PcnameTXT
        '
        Me.PcnameTXT.Location = New System.Drawing.Point(398, 331)
        Me.PcnameTXT.Name = "PcnameTXT"
        Me.PcnameTXT.Size = New System.Drawing.Size(267, 20)
        Me.PcnameTXT.TabIndex = 401
        '
        'SvBtn
        '
        Me.SvBtn.BackColor = System.Drawing.Color.Teal
        Me.SvBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SvBtn.FlatAppearance.BorderSize = 0
        Me.SvBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SvBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SvBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SvBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SvBtn.ForeColor = System.Drawing.Color.White
        Me.SvBtn.Location = New System.Drawing.Point(279, 363)
        Me.SvBtn.Name = "SvBtn"
        Me.SvBtn.Size = New System.Drawing.Size(386, 34)
        Me.SvBtn.TabIndex = 120
        Me.SvBtn.Text = "Save"
        Me.SvBtn.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(279, 271)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(121, 21)
        Me.Button25.TabIndex = 119
        Me.Button25.Text = "Branch"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Teal
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(279, 181)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(121, 20)
        Me.Button24.TabIndex = 118
        Me.Button24.Text = "Password"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(279, 239)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(120, 21)
        Me.Button23.TabIndex = 117
        Me.Button23.Text = "User Roll"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(279, 150)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(121, 20)
        Me.Button20.TabIndex = 116
        Me.Button20.Text = "User Name"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.UseVisualStyleBackColor = False
        '
        'BranchTxt
        '
        Me.BranchTxt.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchTxt.DisplayMember = "BranchName"
        Me.BranchTxt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchTxt.FormattingEnabled = True
        Me.BranchTxt.Location = New System.Drawing.Point(399, 271)
        Me.BranchTxt.Name = "BranchTxt"
        Me.BranchTxt.Size = New System.Drawing.Size(141, 21)
        Me.BranchTxt.TabIndex = 115
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'RollTxt
        '
        Me.RollTxt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RollTxt.FormattingEnabled = True
        Me.RollTxt.Items.AddRange(New Object() {"Admin", "User"})
        Me.RollTxt.Location = New System.Drawing.Point(399, 239)
        Me.RollTxt.Name = "RollTxt"
        Me.RollTxt.Size = New System.Drawing.Size(266, 21)
        Me.RollTxt.TabIndex = 114
        '
        'PassTxt
        '
        Me.PassTxt.Location = New System.Drawing.Point(399, 181)
        Me.PassTxt.Name = "PassTxt"
        Me.PassTxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PassTxt.Size = New System.Drawing.Size(266, 20)
        Me.PassTxt.TabIndex = 113
        '
        'UnameTxt
        '
        Me.UnameTxt.Location = New System.Drawing.Point(399, 150)
        Me.UnameTxt.Name = "UnameTxt"
        Me.UnameTxt.Size = New System.Drawing.Size(266, 20)
        Me.UnameTxt.TabIndex = 112
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Allow to login any computer", "Allow to login specified computer"})
        Me.ComboBox2.Location = New System.Drawing.Point(398, 304)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(267, 21)
        Me.ComboBox2.TabIndex = 400
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.JournalSaveBtn)
        Me.TabPage3.Controls.Add(Me.DataGridView1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(933, 564)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Journals"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'JournalSaveBtn
        '
        Me.JournalSaveBtn.BackColor = System.Drawing.Color.Teal
        Me.JournalSaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.JournalSaveBtn.FlatAppearance.BorderSize = 0
        Me.JournalSaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.JournalSaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.JournalSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.JournalSaveBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JournalSaveBtn.ForeColor = System.Drawing.Color.White
        Me.JournalSaveBtn.Location = New System.Drawing.Point(6, 532)
        Me.JournalSaveBtn.Name = "JournalSaveBtn"
        Me.JournalSaveBtn.Size = New System.Drawing.Size(132, 26)
        Me.JournalSaveBtn.TabIndex = 398
        Me.JournalSaveBtn.Text = "Save"
        Me.JournalSaveBtn.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewCheckBoxColumn12, Me.DataGridViewCheckBoxColumn13})
        Me.DataGridView1.DataSource = Me.UsrPrmissBindingSource1
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.Location = New System.Drawing.Point(3, 6)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(920, 520)
        Me.DataGridView1.TabIndex = 3
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "PVoucher"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 130
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "PView"
        Me.DataGridViewCheckBoxColumn1.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "View"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn1.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn1.Width = 45
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "PNew"
        Me.DataGridViewCheckBoxColumn2.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "New"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn2.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn2.Width = 45
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "PEdit"
        Me.DataGridViewCheckBoxColumn3.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Edit"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn3.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn3.Width = 45
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "PDelete"
        Me.DataGridViewCheckBoxColumn4.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Delete"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn4.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn4.Width = 45
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "PViewPrevious"
        Me.DataGridViewCheckBoxColumn5.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "ViewPrevious"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn5.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn5.Width = 45
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "PPrint"
        Me.DataGridViewCheckBoxColumn6.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "Print"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn6.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn6.Width = 45
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "POptions"
        Me.DataGridViewCheckBoxColumn7.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "Option"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        Me.DataGridViewCheckBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn7.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn7.Width = 45
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "PAttach"
        Me.DataGridViewCheckBoxColumn9.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "AttachDoc"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        Me.DataGridViewCheckBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn9.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn9.Width = 45
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "PBillWiseSettle"
        Me.DataGridViewCheckBoxColumn12.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "BillWiseSettle"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        Me.DataGridViewCheckBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn12.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn12.Width = 45
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "PDateEdit"
        Me.DataGridViewCheckBoxColumn13.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "EditDate"
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        Me.DataGridViewCheckBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn13.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn13.Width = 45
        '
        'UsrPrmissBindingSource1
        '
        Me.UsrPrmissBindingSource1.DataMember = "UsrPrmiss"
        Me.UsrPrmissBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DashSaveBtn)
        Me.TabPage4.Controls.Add(Me.DataGridView2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(933, 564)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "DashBoard"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DashSaveBtn
        '
        Me.DashSaveBtn.BackColor = System.Drawing.Color.Teal
        Me.DashSaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DashSaveBtn.FlatAppearance.BorderSize = 0
        Me.DashSaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.DashSaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DashSaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DashSaveBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DashSaveBtn.ForeColor = System.Drawing.Color.White
        Me.DashSaveBtn.Location = New System.Drawing.Point(6, 532)
        Me.DashSaveBtn.Name = "DashSaveBtn"
        Me.DashSaveBtn.Size = New System.Drawing.Size(132, 26)
        Me.DashSaveBtn.TabIndex = 400
        Me.DashSaveBtn.Text = "Save"
        Me.DashSaveBtn.UseVisualStyleBackColor = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewCheckBoxColumn8})
        Me.DataGridView2.DataSource = Me.UsrPrmissBindingSource2
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView2.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(920, 520)
        Me.DataGridView2.TabIndex = 399
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PVoucher"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 250
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "PView"
        Me.DataGridViewCheckBoxColumn8.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn8.HeaderText = ""
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        Me.DataGridViewCheckBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn8.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn8.Width = 45
        '
        'UsrPrmissBindingSource2
        '
        Me.UsrPrmissBindingSource2.DataMember = "UsrPrmiss"
        Me.UsrPrmissBindingSource2.DataSource = Me.DordaFenDBDataSet
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.Button11)
        Me.TabPage5.Controls.Add(Me.UsrPinTextBox)
        Me.TabPage5.Controls.Add(Me.BranchAccessComboBox1)
        Me.TabPage5.Controls.Add(Me.Button8)
        Me.TabPage5.Controls.Add(Me.AllowedPCTextBox)
        Me.TabPage5.Controls.Add(Me.ComboBox3)
        Me.TabPage5.Controls.Add(Me.EditBtn)
        Me.TabPage5.Controls.Add(Me.Button2)
        Me.TabPage5.Controls.Add(Me.Button3)
        Me.TabPage5.Controls.Add(Me.Button6)
        Me.TabPage5.Controls.Add(Me.Button7)
        Me.TabPage5.Controls.Add(Me.UsrBranchComboBox)
        Me.TabPage5.Controls.Add(Me.UserRollComboBox)
        Me.TabPage5.Controls.Add(Me.PasswordTextBox)
        Me.TabPage5.Controls.Add(Me.UserNameTextBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(933, 564)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Edit"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(273, 189)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(121, 20)
        Me.Button11.TabIndex = 406
        Me.Button11.Text = "PIN"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'UsrPinTextBox
        '
        Me.UsrPinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "UsrPin", True))
        Me.UsrPinTextBox.Location = New System.Drawing.Point(394, 189)
        Me.UsrPinTextBox.Name = "UsrPinTextBox"
        Me.UsrPinTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.UsrPinTextBox.Size = New System.Drawing.Size(265, 20)
        Me.UsrPinTextBox.TabIndex = 405
        '
        'BranchAccessComboBox1
        '
        Me.BranchAccessComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "BranchAccess", True))
        Me.BranchAccessComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchAccessComboBox1.FormattingEnabled = True
        Me.BranchAccessComboBox1.Items.AddRange(New Object() {"All Branches", "Selected Branch Only"})
        Me.BranchAccessComboBox1.Location = New System.Drawing.Point(542, 248)
        Me.BranchAccessComboBox1.Name = "BranchAccessComboBox1"
        Me.BranchAccessComboBox1.Size = New System.Drawing.Size(117, 21)
        Me.BranchAccessComboBox1.TabIndex = 404
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(273, 283)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(120, 47)
        Me.Button8.TabIndex = 401
        Me.Button8.Text = "Assigned PC"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'AllowedPCTextBox
        '
        Me.AllowedPCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "AllowedPC", True))
        Me.AllowedPCTextBox.Location = New System.Drawing.Point(392, 310)
        Me.AllowedPCTextBox.Name = "AllowedPCTextBox"
        Me.AllowedPCTextBox.Size = New System.Drawing.Size(267, 20)
        Me.AllowedPCTextBox.TabIndex = 403
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Allow to login any computer", "Allow to login specified computer"})
        Me.ComboBox3.Location = New System.Drawing.Point(392, 283)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(267, 21)
        Me.ComboBox3.TabIndex = 402
        '
        'EditBtn
        '
        Me.EditBtn.BackColor = System.Drawing.Color.Teal
        Me.EditBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.EditBtn.FlatAppearance.BorderSize = 0
        Me.EditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.EditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditBtn.ForeColor = System.Drawing.Color.White
        Me.EditBtn.Location = New System.Drawing.Point(273, 342)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(387, 34)
        Me.EditBtn.TabIndex = 125
        Me.EditBtn.Text = "Edit"
        Me.EditBtn.UseVisualStyleBackColor = False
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
        Me.Button2.Location = New System.Drawing.Point(273, 248)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(121, 21)
        Me.Button2.TabIndex = 124
        Me.Button2.Text = "Branch"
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
        Me.Button3.Location = New System.Drawing.Point(273, 161)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(121, 20)
        Me.Button3.TabIndex = 123
        Me.Button3.Text = "Password"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(273, 216)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 21)
        Me.Button6.TabIndex = 122
        Me.Button6.Text = "User Roll"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(273, 131)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(121, 20)
        Me.Button7.TabIndex = 121
        Me.Button7.Text = "User Name"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'UsrBranchComboBox
        '
        Me.UsrBranchComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "UsrBranch", True))
        Me.UsrBranchComboBox.DataSource = Me.BranchHeadTblBindingSource
        Me.UsrBranchComboBox.DisplayMember = "BranchName"
        Me.UsrBranchComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UsrBranchComboBox.FormattingEnabled = True
        Me.UsrBranchComboBox.Location = New System.Drawing.Point(394, 248)
        Me.UsrBranchComboBox.Name = "UsrBranchComboBox"
        Me.UsrBranchComboBox.Size = New System.Drawing.Size(149, 21)
        Me.UsrBranchComboBox.TabIndex = 7
        '
        'UserRollComboBox
        '
        Me.UserRollComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "UserRoll", True))
        Me.UserRollComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserRollComboBox.FormattingEnabled = True
        Me.UserRollComboBox.Items.AddRange(New Object() {"Admin", "User"})
        Me.UserRollComboBox.Location = New System.Drawing.Point(393, 216)
        Me.UserRollComboBox.Name = "UserRollComboBox"
        Me.UserRollComboBox.Size = New System.Drawing.Size(266, 21)
        Me.UserRollComboBox.TabIndex = 5
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "Password", True))
        Me.PasswordTextBox.Location = New System.Drawing.Point(394, 161)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(265, 20)
        Me.PasswordTextBox.TabIndex = 3
        '
        'UserNameTextBox1
        '
        Me.UserNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "UserName", True))
        Me.UserNameTextBox1.Enabled = False
        Me.UserNameTextBox1.Location = New System.Drawing.Point(394, 131)
        Me.UserNameTextBox1.Name = "UserNameTextBox1"
        Me.UserNameTextBox1.Size = New System.Drawing.Size(265, 20)
        Me.UserNameTextBox1.TabIndex = 1
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.DataGridView3)
        Me.TabPage6.Controls.Add(Me.Button9)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(933, 564)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Heads"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView3.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView3.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewCheckBoxColumn15})
        Me.DataGridView3.DataSource = Me.UsrPrmissBindingSource3
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView3.Location = New System.Drawing.Point(6, 7)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(920, 520)
        Me.DataGridView3.TabIndex = 403
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "PVoucher"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 130
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "PView"
        Me.DataGridViewCheckBoxColumn10.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "View"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        Me.DataGridViewCheckBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn10.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn10.Width = 45
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "PNew"
        Me.DataGridViewCheckBoxColumn11.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "New"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        Me.DataGridViewCheckBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn11.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn11.Width = 45
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "PEdit"
        Me.DataGridViewCheckBoxColumn14.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "Edit"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        Me.DataGridViewCheckBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn14.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn14.Width = 45
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.DataPropertyName = "PDelete"
        Me.DataGridViewCheckBoxColumn15.FalseValue = "Block"
        Me.DataGridViewCheckBoxColumn15.HeaderText = "Delete"
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        Me.DataGridViewCheckBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn15.TrueValue = "Allow"
        Me.DataGridViewCheckBoxColumn15.Width = 45
        '
        'UsrPrmissBindingSource3
        '
        Me.UsrPrmissBindingSource3.DataMember = "UsrPrmiss"
        Me.UsrPrmissBindingSource3.DataSource = Me.DordaFenDBDataSet
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(6, 532)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(132, 26)
        Me.Button9.TabIndex = 402
        Me.Button9.Text = "Save"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'UserAcc2BindingSource1
        '
        Me.UserAcc2BindingSource1.DataMember = "UserAcc2"
        Me.UserAcc2BindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1233, 46)
        Me.Panel2.TabIndex = 333
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(11, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 36)
        Me.Button5.TabIndex = 190
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.BackColor = System.Drawing.Color.Transparent
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(60, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(145, 24)
        Me.TittleHead.TabIndex = 45
        Me.TittleHead.Text = "User Accounts"
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1124, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(109, 46)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1298, 191)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(73, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1233, 623)
        Me.ShapeContainer1.TabIndex = 334
        Me.ShapeContainer1.TabStop = False
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(PerTypeLabel)
        Me.GroupBox5.Controls.Add(Me.PerTypeTextBox)
        Me.GroupBox5.Controls.Add(PrmIDLabel)
        Me.GroupBox5.Controls.Add(Me.PrmIDTextBox)
        Me.GroupBox5.Controls.Add(PerUserNameLabel)
        Me.GroupBox5.Controls.Add(Me.PerUserNameTextBox)
        Me.GroupBox5.Controls.Add(PViewLabel)
        Me.GroupBox5.Controls.Add(Me.PViewTextBox)
        Me.GroupBox5.Controls.Add(PNewLabel)
        Me.GroupBox5.Controls.Add(Me.PNewTextBox)
        Me.GroupBox5.Controls.Add(PEditLabel)
        Me.GroupBox5.Controls.Add(Me.PEditTextBox)
        Me.GroupBox5.Controls.Add(PDeleteLabel)
        Me.GroupBox5.Controls.Add(Me.PDeleteTextBox)
        Me.GroupBox5.Controls.Add(PViewPreviousLabel)
        Me.GroupBox5.Controls.Add(Me.PViewPreviousTextBox)
        Me.GroupBox5.Controls.Add(PPrintLabel)
        Me.GroupBox5.Controls.Add(Me.PPrintTextBox)
        Me.GroupBox5.Controls.Add(POptionsLabel)
        Me.GroupBox5.Controls.Add(Me.POptionsTextBox)
        Me.GroupBox5.Controls.Add(PImportLabel)
        Me.GroupBox5.Controls.Add(Me.PImportTextBox)
        Me.GroupBox5.Controls.Add(PAttachLabel)
        Me.GroupBox5.Controls.Add(Me.PAttachTextBox)
        Me.GroupBox5.Controls.Add(PExtraAccLabel)
        Me.GroupBox5.Controls.Add(Me.PExtraAccTextBox)
        Me.GroupBox5.Controls.Add(PShowProfitLabel)
        Me.GroupBox5.Controls.Add(Me.PShowProfitTextBox)
        Me.GroupBox5.Controls.Add(PBillWiseSettleLabel)
        Me.GroupBox5.Controls.Add(Me.PBillWiseSettleTextBox)
        Me.GroupBox5.Controls.Add(PDateEditLabel)
        Me.GroupBox5.Controls.Add(Me.PDateEditTextBox)
        Me.GroupBox5.Controls.Add(PItemDiscPerLabel)
        Me.GroupBox5.Controls.Add(Me.PItemDiscPerTextBox)
        Me.GroupBox5.Controls.Add(PItemDiscAmtLabel)
        Me.GroupBox5.Controls.Add(Me.PItemDiscAmtTextBox)
        Me.GroupBox5.Controls.Add(PBillDiscAmtLabel)
        Me.GroupBox5.Controls.Add(Me.PBillDiscAmtTextBox)
        Me.GroupBox5.Controls.Add(PBillDiscPerLabel)
        Me.GroupBox5.Controls.Add(Me.PBillDiscPerTextBox)
        Me.GroupBox5.Controls.Add(PVoucherLabel)
        Me.GroupBox5.Controls.Add(Me.PVoucherTextBox)
        Me.GroupBox5.Location = New System.Drawing.Point(1279, 63)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(107, 17)
        Me.GroupBox5.TabIndex = 395
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "User Vouchers"
        '
        'PerTypeTextBox
        '
        Me.PerTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PerType", True))
        Me.PerTypeTextBox.Location = New System.Drawing.Point(220, 78)
        Me.PerTypeTextBox.Name = "PerTypeTextBox"
        Me.PerTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PerTypeTextBox.TabIndex = 394
        '
        'PrmIDTextBox
        '
        Me.PrmIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PrmID", True))
        Me.PrmIDTextBox.Location = New System.Drawing.Point(114, 14)
        Me.PrmIDTextBox.Name = "PrmIDTextBox"
        Me.PrmIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrmIDTextBox.TabIndex = 355
        '
        'PerUserNameTextBox
        '
        Me.PerUserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PerUserName", True))
        Me.PerUserNameTextBox.Location = New System.Drawing.Point(114, 40)
        Me.PerUserNameTextBox.Name = "PerUserNameTextBox"
        Me.PerUserNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PerUserNameTextBox.TabIndex = 357
        '
        'PViewTextBox
        '
        Me.PViewTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PView", True))
        Me.PViewTextBox.Location = New System.Drawing.Point(114, 66)
        Me.PViewTextBox.Name = "PViewTextBox"
        Me.PViewTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PViewTextBox.TabIndex = 359
        '
        'PNewTextBox
        '
        Me.PNewTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PNew", True))
        Me.PNewTextBox.Location = New System.Drawing.Point(114, 92)
        Me.PNewTextBox.Name = "PNewTextBox"
        Me.PNewTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PNewTextBox.TabIndex = 361
        '
        'PEditTextBox
        '
        Me.PEditTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PEdit", True))
        Me.PEditTextBox.Location = New System.Drawing.Point(114, 118)
        Me.PEditTextBox.Name = "PEditTextBox"
        Me.PEditTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PEditTextBox.TabIndex = 363
        '
        'PDeleteTextBox
        '
        Me.PDeleteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PDelete", True))
        Me.PDeleteTextBox.Location = New System.Drawing.Point(114, 144)
        Me.PDeleteTextBox.Name = "PDeleteTextBox"
        Me.PDeleteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PDeleteTextBox.TabIndex = 365
        '
        'PViewPreviousTextBox
        '
        Me.PViewPreviousTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PViewPrevious", True))
        Me.PViewPreviousTextBox.Location = New System.Drawing.Point(114, 170)
        Me.PViewPreviousTextBox.Name = "PViewPreviousTextBox"
        Me.PViewPreviousTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PViewPreviousTextBox.TabIndex = 367
        '
        'PPrintTextBox
        '
        Me.PPrintTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PPrint", True))
        Me.PPrintTextBox.Location = New System.Drawing.Point(114, 196)
        Me.PPrintTextBox.Name = "PPrintTextBox"
        Me.PPrintTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PPrintTextBox.TabIndex = 369
        '
        'POptionsTextBox
        '
        Me.POptionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "POptions", True))
        Me.POptionsTextBox.Location = New System.Drawing.Point(114, 222)
        Me.POptionsTextBox.Name = "POptionsTextBox"
        Me.POptionsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.POptionsTextBox.TabIndex = 371
        '
        'PImportTextBox
        '
        Me.PImportTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PImport", True))
        Me.PImportTextBox.Location = New System.Drawing.Point(114, 248)
        Me.PImportTextBox.Name = "PImportTextBox"
        Me.PImportTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PImportTextBox.TabIndex = 373
        '
        'PAttachTextBox
        '
        Me.PAttachTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PAttach", True))
        Me.PAttachTextBox.Location = New System.Drawing.Point(114, 274)
        Me.PAttachTextBox.Name = "PAttachTextBox"
        Me.PAttachTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PAttachTextBox.TabIndex = 375
        '
        'PExtraAccTextBox
        '
        Me.PExtraAccTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PExtraAcc", True))
        Me.PExtraAccTextBox.Location = New System.Drawing.Point(114, 300)
        Me.PExtraAccTextBox.Name = "PExtraAccTextBox"
        Me.PExtraAccTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PExtraAccTextBox.TabIndex = 377
        '
        'PShowProfitTextBox
        '
        Me.PShowProfitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PShowProfit", True))
        Me.PShowProfitTextBox.Location = New System.Drawing.Point(114, 326)
        Me.PShowProfitTextBox.Name = "PShowProfitTextBox"
        Me.PShowProfitTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PShowProfitTextBox.TabIndex = 379
        '
        'PBillWiseSettleTextBox
        '
        Me.PBillWiseSettleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PBillWiseSettle", True))
        Me.PBillWiseSettleTextBox.Location = New System.Drawing.Point(114, 352)
        Me.PBillWiseSettleTextBox.Name = "PBillWiseSettleTextBox"
        Me.PBillWiseSettleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PBillWiseSettleTextBox.TabIndex = 381
        '
        'PDateEditTextBox
        '
        Me.PDateEditTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PDateEdit", True))
        Me.PDateEditTextBox.Location = New System.Drawing.Point(114, 378)
        Me.PDateEditTextBox.Name = "PDateEditTextBox"
        Me.PDateEditTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PDateEditTextBox.TabIndex = 383
        '
        'PItemDiscPerTextBox
        '
        Me.PItemDiscPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PItemDiscPer", True))
        Me.PItemDiscPerTextBox.Location = New System.Drawing.Point(114, 404)
        Me.PItemDiscPerTextBox.Name = "PItemDiscPerTextBox"
        Me.PItemDiscPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PItemDiscPerTextBox.TabIndex = 385
        '
        'PItemDiscAmtTextBox
        '
        Me.PItemDiscAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PItemDiscAmt", True))
        Me.PItemDiscAmtTextBox.Location = New System.Drawing.Point(114, 430)
        Me.PItemDiscAmtTextBox.Name = "PItemDiscAmtTextBox"
        Me.PItemDiscAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PItemDiscAmtTextBox.TabIndex = 387
        '
        'PBillDiscAmtTextBox
        '
        Me.PBillDiscAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PBillDiscAmt", True))
        Me.PBillDiscAmtTextBox.Location = New System.Drawing.Point(114, 456)
        Me.PBillDiscAmtTextBox.Name = "PBillDiscAmtTextBox"
        Me.PBillDiscAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PBillDiscAmtTextBox.TabIndex = 389
        '
        'PBillDiscPerTextBox
        '
        Me.PBillDiscPerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PBillDiscPer", True))
        Me.PBillDiscPerTextBox.Location = New System.Drawing.Point(114, 482)
        Me.PBillDiscPerTextBox.Name = "PBillDiscPerTextBox"
        Me.PBillDiscPerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PBillDiscPerTextBox.TabIndex = 391
        '
        'PVoucherTextBox
        '
        Me.PVoucherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PVoucher", True))
        Me.PVoucherTextBox.Location = New System.Drawing.Point(220, 40)
        Me.PVoucherTextBox.Name = "PVoucherTextBox"
        Me.PVoucherTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PVoucherTextBox.TabIndex = 393
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource1, "UserName", True))
        Me.UserNameTextBox.Location = New System.Drawing.Point(1289, 257)
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.Size = New System.Drawing.Size(190, 20)
        Me.UserNameTextBox.TabIndex = 1
        '
        'NewUsr
        '
        Me.NewUsr.BackColor = System.Drawing.Color.Teal
        Me.NewUsr.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.NewUsr.FlatAppearance.BorderSize = 0
        Me.NewUsr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.NewUsr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewUsr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewUsr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewUsr.ForeColor = System.Drawing.Color.White
        Me.NewUsr.Location = New System.Drawing.Point(149, 589)
        Me.NewUsr.Name = "NewUsr"
        Me.NewUsr.Size = New System.Drawing.Size(132, 26)
        Me.NewUsr.TabIndex = 396
        Me.NewUsr.Text = "Create New User"
        Me.NewUsr.UseVisualStyleBackColor = False
        '
        'PermiBtn
        '
        Me.PermiBtn.BackColor = System.Drawing.Color.Teal
        Me.PermiBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.PermiBtn.FlatAppearance.BorderSize = 0
        Me.PermiBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PermiBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PermiBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PermiBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PermiBtn.ForeColor = System.Drawing.Color.White
        Me.PermiBtn.Location = New System.Drawing.Point(10, 589)
        Me.PermiBtn.Name = "PermiBtn"
        Me.PermiBtn.Size = New System.Drawing.Size(132, 26)
        Me.PermiBtn.TabIndex = 397
        Me.PermiBtn.Text = "Edit User"
        Me.PermiBtn.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Voucher Permissions", "Journal Permissions", "DashBoard Permissions", "Report Permissions", "Analysis Permissions", "Tax Report Permissions", "Accounts Report Permissions", "Tools Permissions", "Other Permissions"})
        Me.ComboBox1.Location = New System.Drawing.Point(1289, 311)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(271, 21)
        Me.ComboBox1.TabIndex = 399
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Items.AddRange(New Object() {"Voucher Permissions", "Journal Permissions", "Head Permissions", "DashBoard Permissions", "Report Permissions", "Analysis Permissions", "Tax Report Permissions", "Accounts Report Permissions", "Tools Permissions", "Other Permissions", "Apps Permissions", "Project Management Permissions", "Net Profit Analysis", "Supervisory Permissions"})
        Me.ListBox1.Location = New System.Drawing.Point(15, 309)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(270, 270)
        Me.ListBox1.TabIndex = 400
        '
        'VoucherNamesTBLBindingSource
        '
        Me.VoucherNamesTBLBindingSource.DataMember = "VoucherNamesTBL"
        Me.VoucherNamesTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'VoucherNamesTBLTableAdapter
        '
        Me.VoucherNamesTBLTableAdapter.ClearBeforeFill = True
        '
        'VoucherNamesTBLDataGridView
        '
        Me.VoucherNamesTBLDataGridView.AllowUserToAddRows = False
        Me.VoucherNamesTBLDataGridView.AllowUserToDeleteRows = False
        Me.VoucherNamesTBLDataGridView.AutoGenerateColumns = False
        Me.VoucherNamesTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VoucherNamesTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.VoucherNamesTBLDataGridView.DataSource = Me.VoucherNamesTBLBindingSource
        Me.VoucherNamesTBLDataGridView.Location = New System.Drawing.Point(1289, 350)
        Me.VoucherNamesTBLDataGridView.Name = "VoucherNamesTBLDataGridView"
        Me.VoucherNamesTBLDataGridView.ReadOnly = True
        Me.VoucherNamesTBLDataGridView.Size = New System.Drawing.Size(214, 220)
        Me.VoucherNamesTBLDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "VoucherName"
        Me.DataGridViewTextBoxColumn24.HeaderText = "VoucherName"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "VcType"
        Me.DataGridViewTextBoxColumn25.HeaderText = "VcType"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'UserAccount2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1233, 623)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.VoucherNamesTBLDataGridView)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.PermiBtn)
        Me.Controls.Add(Me.NewUsr)
        Me.Controls.Add(UserNameLabel)
        Me.Controls.Add(Me.UserNameTextBox)
        Me.Controls.Add(Me.UserAcc2DataGridView)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.UserAcc2BindingNavigator)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "UserAccount2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UserAccount2"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserAcc2BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UserAcc2BindingNavigator.ResumeLayout(False)
        Me.UserAcc2BindingNavigator.PerformLayout()
        CType(Me.UserAcc2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrPrmissDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrPrmissBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrPrmissBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrPrmissBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserAcc2BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.VoucherNamesTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherNamesTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
