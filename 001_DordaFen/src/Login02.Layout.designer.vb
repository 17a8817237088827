Partial Class Login02
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SysErgSysIDLabel As System.Windows.Forms.Label
        Dim SysErgPermissionLabel As System.Windows.Forms.Label
        Dim SysErgExpDtLabel As System.Windows.Forms.Label
        Dim SysErgExpCountLabel As System.Windows.Forms.Label
        Dim AllowedPCLabel As System.Windows.Forms.Label
        Dim UsrBranchLabel As System.Windows.Forms.Label
        Dim UserNameLabel1 As System.Windows.Forms.Label
        Dim UserRollLabel1 As System.Windows.Forms.Label
        Dim PasswordLabel1 As System.Windows.Forms.Label
        Dim PViewLabel As System.Windows.Forms.Label
        Dim PVoucherLabel As System.Windows.Forms.Label
        Dim PerUserNameLabel As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim BranchBackColorLabel As System.Windows.Forms.Label
        Dim RPDBVersionLabel As System.Windows.Forms.Label
        Dim SysErgSerConLabel As System.Windows.Forms.Label
        Dim PViewLabel1 As System.Windows.Forms.Label
        Dim SysErgWarnSecondsLabel As System.Windows.Forms.Label
        Dim SysErgDistSecondsLabel As System.Windows.Forms.Label
        Dim BranchAccessLabel As System.Windows.Forms.Label
        Dim SysErgExpDtLabel1 As System.Windows.Forms.Label
        Dim UsrPinLabel As System.Windows.Forms.Label
        Dim SysErgEmailLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Login02))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.SysCodeWoNM = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pcname = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SystemCode = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCpuIds = New System.Windows.Forms.Label()
        Me.lblSystemSerialNumbers = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DTConText = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.NorranixTxt = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.MsgDistSeconds = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.MsgDisplaySec = New System.Windows.Forms.Label()
        Me.ExpDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.RegDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PersonnMsgTxt = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.OfflineExpCount = New System.Windows.Forms.Label()
        Me.LogPermissTxt = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SoftType = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SoftNameTXT = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EmailTxt = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ServerIDTXT = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.KeyTXT = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CompNameFrmServer = New System.Windows.Forms.Label()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ERGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ERGTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ERGTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ERGBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ERGBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.SysErgSerConTextBox = New System.Windows.Forms.TextBox()
        Me.SysErgSysIDTextBox = New System.Windows.Forms.TextBox()
        Me.ERGDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SysErgExpCount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SysErgPermission = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SysErgPersonnelMsg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SysErgSerCon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SysErgWarnSeconds = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SysErgDistSeconds = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SysErgNorranix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherCountTXT = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ServerStatus = New System.Windows.Forms.Label()
        Me.SysErgPermissionLabel1 = New System.Windows.Forms.Label()
        Me.TodayPIC = New System.Windows.Forms.DateTimePicker()
        Me.SysErgExpDtDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SysErgExpCountLabel1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ratedisplay = New System.Windows.Forms.TextBox()
        Me.CloseBK = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btnclear = New System.Windows.Forms.Button()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.LoginBTN = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SoftNameLbl = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.BranchCombo = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TransactionsDate = New System.Windows.Forms.DateTimePicker()
        Me.patternbtn = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.AppPnl = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ERPBtn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SrvLnkTxt = New System.Windows.Forms.TextBox()
        Me.UserAcc2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserAcc2TableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.UsrPinTextBox = New System.Windows.Forms.TextBox()
        Me.BranchAccessTextBox = New System.Windows.Forms.TextBox()
        Me.AllowedPCTextBox = New System.Windows.Forms.TextBox()
        Me.UserNameTextBox1 = New System.Windows.Forms.TextBox()
        Me.UsrBranchTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordTextBox1 = New System.Windows.Forms.TextBox()
        Me.UserRollTextBox1 = New System.Windows.Forms.TextBox()
        Me.UsrPrmissBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsrPrmissTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UsrPrmissTableAdapter()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.PViewTextBox = New System.Windows.Forms.TextBox()
        Me.PVoucherTextBox = New System.Windows.Forms.TextBox()
        Me.PerUserNameTextBox = New System.Windows.Forms.TextBox()
        Me.PcnameTXT = New System.Windows.Forms.TextBox()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.BranchBackColorTextBox = New System.Windows.Forms.TextBox()
        Me.DBverTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBverTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.DBverTBLTableAdapter()
        Me.RegBtn = New System.Windows.Forms.Button()
        Me.SysErgExpDtLabel2 = New System.Windows.Forms.Label()
        Me.DBVerLabel1 = New System.Windows.Forms.Label()
        Me.SoftTypeLBL = New System.Windows.Forms.Label()
        Me.PermissionLBL = New System.Windows.Forms.Label()
        Me.SysErgRegKeyLabel1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.BlinkMsgTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SysErgPersonnelMsgLabel1 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BlaclistAllCode = New System.Windows.Forms.TextBox()
        Me.PCCodeWOPCNM = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ComStateTxt = New System.Windows.Forms.TextBox()
        Me.ComTaxTypeTxt = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.UsrPrmissBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PViewTextBox1 = New System.Windows.Forms.TextBox()
        Me.SysErgWarnSecondsTextBox = New System.Windows.Forms.TextBox()
        Me.activebtn = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SysErgDistSecondsTextBox = New System.Windows.Forms.TextBox()
        Me.RegisterBlinkTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SysErgExpDtDateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ExpDays = New System.Windows.Forms.Label()
        Me.POSLogo = New System.Windows.Forms.PictureBox()
        Me.MasterLoginTxt = New System.Windows.Forms.TextBox()
        Me.SysErgEmailLabel1 = New System.Windows.Forms.Label()
        Me.PaymentFileOnlineGridView = New System.Windows.Forms.DataGridView()
        SysErgSysIDLabel = New System.Windows.Forms.Label()
        SysErgPermissionLabel = New System.Windows.Forms.Label()
        SysErgExpDtLabel = New System.Windows.Forms.Label()
        SysErgExpCountLabel = New System.Windows.Forms.Label()
        AllowedPCLabel = New System.Windows.Forms.Label()
        UsrBranchLabel = New System.Windows.Forms.Label()
        UserNameLabel1 = New System.Windows.Forms.Label()
        UserRollLabel1 = New System.Windows.Forms.Label()
        PasswordLabel1 = New System.Windows.Forms.Label()
        PViewLabel = New System.Windows.Forms.Label()
        PVoucherLabel = New System.Windows.Forms.Label()
        PerUserNameLabel = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        BranchBackColorLabel = New System.Windows.Forms.Label()
        RPDBVersionLabel = New System.Windows.Forms.Label()
        SysErgSerConLabel = New System.Windows.Forms.Label()
        PViewLabel1 = New System.Windows.Forms.Label()
        SysErgWarnSecondsLabel = New System.Windows.Forms.Label()
        SysErgDistSecondsLabel = New System.Windows.Forms.Label()
        BranchAccessLabel = New System.Windows.Forms.Label()
        SysErgExpDtLabel1 = New System.Windows.Forms.Label()
        UsrPinLabel = New System.Windows.Forms.Label()
        SysErgEmailLabel = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ERGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ERGBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ERGBindingNavigator.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ERGDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AppPnl.SuspendLayout()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DBverTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.UsrPrmissBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentFileOnlineGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SysErgSysIDLabel
        '
        SysErgSysIDLabel.AutoSize = True
        SysErgSysIDLabel.Location = New System.Drawing.Point(20, 36)
        SysErgSysIDLabel.Name = "SysErgSysIDLabel"
        SysErgSysIDLabel.Size = New System.Drawing.Size(80, 13)
        SysErgSysIDLabel.TabIndex = 1
        SysErgSysIDLabel.Text = "Sys Erg Sys ID:"
        '
        'SysErgPermissionLabel
        '
        SysErgPermissionLabel.AutoSize = True
        SysErgPermissionLabel.Location = New System.Drawing.Point(73, 84)
        SysErgPermissionLabel.Name = "SysErgPermissionLabel"
        SysErgPermissionLabel.Size = New System.Drawing.Size(99, 13)
        SysErgPermissionLabel.TabIndex = 523
        SysErgPermissionLabel.Text = "Sys Erg Permission:"
        '
        'SysErgExpDtLabel
        '
        SysErgExpDtLabel.AutoSize = True
        SysErgExpDtLabel.Location = New System.Drawing.Point(54, 43)
        SysErgExpDtLabel.Name = "SysErgExpDtLabel"
        SysErgExpDtLabel.Size = New System.Drawing.Size(81, 13)
        SysErgExpDtLabel.TabIndex = 525
        SysErgExpDtLabel.Text = "Sys Erg Exp Dt:"
        '
        'SysErgExpCountLabel
        '
        SysErgExpCountLabel.AutoSize = True
        SysErgExpCountLabel.Location = New System.Drawing.Point(49, 139)
        SysErgExpCountLabel.Name = "SysErgExpCountLabel"
        SysErgExpCountLabel.Size = New System.Drawing.Size(98, 13)
        SysErgExpCountLabel.TabIndex = 526
        SysErgExpCountLabel.Text = "Sys Erg Exp Count:"
        '
        'AllowedPCLabel
        '
        AllowedPCLabel.AutoSize = True
        AllowedPCLabel.Location = New System.Drawing.Point(38, 163)
        AllowedPCLabel.Name = "AllowedPCLabel"
        AllowedPCLabel.Size = New System.Drawing.Size(64, 13)
        AllowedPCLabel.TabIndex = 2
        AllowedPCLabel.Text = "Allowed PC:"
        '
        'UsrBranchLabel
        '
        UsrBranchLabel.AutoSize = True
        UsrBranchLabel.Location = New System.Drawing.Point(39, 127)
        UsrBranchLabel.Name = "UsrBranchLabel"
        UsrBranchLabel.Size = New System.Drawing.Size(63, 13)
        UsrBranchLabel.TabIndex = 0
        UsrBranchLabel.Text = "Usr Branch:"
        '
        'UserNameLabel1
        '
        UserNameLabel1.AutoSize = True
        UserNameLabel1.Location = New System.Drawing.Point(39, 52)
        UserNameLabel1.Name = "UserNameLabel1"
        UserNameLabel1.Size = New System.Drawing.Size(63, 13)
        UserNameLabel1.TabIndex = 0
        UserNameLabel1.Text = "User Name:"
        '
        'UserRollLabel1
        '
        UserRollLabel1.AutoSize = True
        UserRollLabel1.Location = New System.Drawing.Point(49, 101)
        UserRollLabel1.Name = "UserRollLabel1"
        UserRollLabel1.Size = New System.Drawing.Size(53, 13)
        UserRollLabel1.TabIndex = 0
        UserRollLabel1.Text = "User Roll:"
        '
        'PasswordLabel1
        '
        PasswordLabel1.AutoSize = True
        PasswordLabel1.Location = New System.Drawing.Point(46, 78)
        PasswordLabel1.Name = "PasswordLabel1"
        PasswordLabel1.Size = New System.Drawing.Size(56, 13)
        PasswordLabel1.TabIndex = 2
        PasswordLabel1.Text = "Password:"
        '
        'PViewLabel
        '
        PViewLabel.AutoSize = True
        PViewLabel.Location = New System.Drawing.Point(63, 72)
        PViewLabel.Name = "PViewLabel"
        PViewLabel.Size = New System.Drawing.Size(40, 13)
        PViewLabel.TabIndex = 0
        PViewLabel.Text = "PView:"
        '
        'PVoucherLabel
        '
        PVoucherLabel.AutoSize = True
        PVoucherLabel.Location = New System.Drawing.Point(46, 45)
        PVoucherLabel.Name = "PVoucherLabel"
        PVoucherLabel.Size = New System.Drawing.Size(57, 13)
        PVoucherLabel.TabIndex = 0
        PVoucherLabel.Text = "PVoucher:"
        '
        'PerUserNameLabel
        '
        PerUserNameLabel.AutoSize = True
        PerUserNameLabel.Location = New System.Drawing.Point(22, 20)
        PerUserNameLabel.Name = "PerUserNameLabel"
        PerUserNameLabel.Size = New System.Drawing.Size(82, 13)
        PerUserNameLabel.TabIndex = 0
        PerUserNameLabel.Text = "Per User Name:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(44, 31)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(52, 13)
        Label16.TabIndex = 5
        Label16.Text = "PCNAME"
        '
        'BranchBackColorLabel
        '
        BranchBackColorLabel.AutoSize = True
        BranchBackColorLabel.Location = New System.Drawing.Point(23, 66)
        BranchBackColorLabel.Name = "BranchBackColorLabel"
        BranchBackColorLabel.Size = New System.Drawing.Size(99, 13)
        BranchBackColorLabel.TabIndex = 531
        BranchBackColorLabel.Text = "Branch Back Color:"
        '
        'RPDBVersionLabel
        '
        RPDBVersionLabel.AutoSize = True
        RPDBVersionLabel.BackColor = System.Drawing.Color.Transparent
        RPDBVersionLabel.Location = New System.Drawing.Point(12, 588)
        RPDBVersionLabel.Name = "RPDBVersionLabel"
        RPDBVersionLabel.Size = New System.Drawing.Size(66, 13)
        RPDBVersionLabel.TabIndex = 535
        RPDBVersionLabel.Text = "DB Version :"
        '
        'SysErgSerConLabel
        '
        SysErgSerConLabel.AutoSize = True
        SysErgSerConLabel.Location = New System.Drawing.Point(567, 40)
        SysErgSerConLabel.Name = "SysErgSerConLabel"
        SysErgSerConLabel.Size = New System.Drawing.Size(87, 13)
        SysErgSerConLabel.TabIndex = 0
        SysErgSerConLabel.Text = "Sys Erg Ser Con:"
        '
        'PViewLabel1
        '
        PViewLabel1.AutoSize = True
        PViewLabel1.Enabled = False
        PViewLabel1.Location = New System.Drawing.Point(1095, 353)
        PViewLabel1.Name = "PViewLabel1"
        PViewLabel1.Size = New System.Drawing.Size(78, 13)
        PViewLabel1.TabIndex = 0
        PViewLabel1.Text = "transactondate"
        '
        'SysErgWarnSecondsLabel
        '
        SysErgWarnSecondsLabel.AutoSize = True
        SysErgWarnSecondsLabel.Enabled = False
        SysErgWarnSecondsLabel.Location = New System.Drawing.Point(1038, 387)
        SysErgWarnSecondsLabel.Name = "SysErgWarnSecondsLabel"
        SysErgWarnSecondsLabel.Size = New System.Drawing.Size(120, 13)
        SysErgWarnSecondsLabel.TabIndex = 0
        SysErgWarnSecondsLabel.Text = "Sys Erg Warn Seconds:"
        '
        'SysErgDistSecondsLabel
        '
        SysErgDistSecondsLabel.AutoSize = True
        SysErgDistSecondsLabel.Location = New System.Drawing.Point(1038, 428)
        SysErgDistSecondsLabel.Name = "SysErgDistSecondsLabel"
        SysErgDistSecondsLabel.Size = New System.Drawing.Size(112, 13)
        SysErgDistSecondsLabel.TabIndex = 0
        SysErgDistSecondsLabel.Text = "Sys Erg Dist Seconds:"
        '
        'BranchAccessLabel
        '
        BranchAccessLabel.AutoSize = True
        BranchAccessLabel.Location = New System.Drawing.Point(33, 188)
        BranchAccessLabel.Name = "BranchAccessLabel"
        BranchAccessLabel.Size = New System.Drawing.Size(82, 13)
        BranchAccessLabel.TabIndex = 10
        BranchAccessLabel.Text = "Branch Access:"
        '
        'SysErgExpDtLabel1
        '
        SysErgExpDtLabel1.AutoSize = True
        SysErgExpDtLabel1.Location = New System.Drawing.Point(1093, 655)
        SysErgExpDtLabel1.Name = "SysErgExpDtLabel1"
        SysErgExpDtLabel1.Size = New System.Drawing.Size(81, 13)
        SysErgExpDtLabel1.TabIndex = 0
        SysErgExpDtLabel1.Text = "Sys Erg Exp Dt:"
        '
        'UsrPinLabel
        '
        UsrPinLabel.AutoSize = True
        UsrPinLabel.Location = New System.Drawing.Point(71, 218)
        UsrPinLabel.Name = "UsrPinLabel"
        UsrPinLabel.Size = New System.Drawing.Size(44, 13)
        UsrPinLabel.TabIndex = 12
        UsrPinLabel.Text = "Usr Pin:"
        '
        'SysErgEmailLabel
        '
        SysErgEmailLabel.AutoSize = True
        SysErgEmailLabel.Location = New System.Drawing.Point(12, 487)
        SysErgEmailLabel.Name = "SysErgEmailLabel"
        SysErgEmailLabel.Size = New System.Drawing.Size(62, 13)
        SysErgEmailLabel.TabIndex = 0
        SysErgEmailLabel.Text = "Client ID    :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.SysCodeWoNM)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.pcname)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.SystemCode)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.lblCpuIds)
        Me.GroupBox2.Controls.Add(Me.lblSystemSerialNumbers)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(1120, 46)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(122, 11)
        Me.GroupBox2.TabIndex = 362
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "License id"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(19, 154)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(131, 13)
        Me.Label23.TabIndex = 363
        Me.Label23.Text = "System Code No PCName"
        '
        'SysCodeWoNM
        '
        Me.SysCodeWoNM.AutoSize = True
        Me.SysCodeWoNM.BackColor = System.Drawing.Color.Transparent
        Me.SysCodeWoNM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SysCodeWoNM.Location = New System.Drawing.Point(166, 152)
        Me.SysCodeWoNM.Name = "SysCodeWoNM"
        Me.SysCodeWoNM.Size = New System.Drawing.Size(40, 16)
        Me.SysCodeWoNM.TabIndex = 362
        Me.SysCodeWoNM.Text = "Code"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(61, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 361
        Me.Label10.Text = "Label10"
        '
        'pcname
        '
        Me.pcname.AutoSize = True
        Me.pcname.Location = New System.Drawing.Point(151, 20)
        Me.pcname.Name = "pcname"
        Me.pcname.Size = New System.Drawing.Size(45, 13)
        Me.pcname.TabIndex = 360
        Me.pcname.Text = "pcname"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(19, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 359
        Me.Label7.Text = "System Code :"
        '
        'SystemCode
        '
        Me.SystemCode.AutoSize = True
        Me.SystemCode.BackColor = System.Drawing.Color.Transparent
        Me.SystemCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemCode.Location = New System.Drawing.Point(96, 120)
        Me.SystemCode.Name = "SystemCode"
        Me.SystemCode.Size = New System.Drawing.Size(40, 16)
        Me.SystemCode.TabIndex = 358
        Me.SystemCode.Text = "Code"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "System Serial Numbers:"
        '
        'lblCpuIds
        '
        Me.lblCpuIds.AutoSize = True
        Me.lblCpuIds.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCpuIds.Location = New System.Drawing.Point(72, 77)
        Me.lblCpuIds.Name = "lblCpuIds"
        Me.lblCpuIds.Size = New System.Drawing.Size(48, 16)
        Me.lblCpuIds.TabIndex = 7
        Me.lblCpuIds.Text = "Label2"
        '
        'lblSystemSerialNumbers
        '
        Me.lblSystemSerialNumbers.AutoSize = True
        Me.lblSystemSerialNumbers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSystemSerialNumbers.Location = New System.Drawing.Point(143, 45)
        Me.lblSystemSerialNumbers.Name = "lblSystemSerialNumbers"
        Me.lblSystemSerialNumbers.Size = New System.Drawing.Size(48, 16)
        Me.lblSystemSerialNumbers.TabIndex = 5
        Me.lblSystemSerialNumbers.Text = "Label2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "CPU IDs:"
        '
        'DTConText
        '
        Me.DTConText.Enabled = False
        Me.DTConText.Location = New System.Drawing.Point(45, 105)
        Me.DTConText.Multiline = True
        Me.DTConText.Name = "DTConText"
        Me.DTConText.Size = New System.Drawing.Size(148, 27)
        Me.DTConText.TabIndex = 513
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.NorranixTxt)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.MsgDistSeconds)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.MsgDisplaySec)
        Me.GroupBox4.Controls.Add(Me.ExpDatePicker)
        Me.GroupBox4.Controls.Add(Me.RegDatePicker)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.PersonnMsgTxt)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.OfflineExpCount)
        Me.GroupBox4.Controls.Add(Me.LogPermissTxt)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.SoftType)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.SoftNameTXT)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.EmailTxt)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.ServerIDTXT)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.KeyTXT)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.CompNameFrmServer)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(1101, 63)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(164, 16)
        Me.GroupBox4.TabIndex = 515
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Loaded From Clouc Server"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(146, 378)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 16)
        Me.Label26.TabIndex = 394
        Me.Label26.Text = "Norranix"
        '
        'NorranixTxt
        '
        Me.NorranixTxt.BackColor = System.Drawing.Color.Gray
        Me.NorranixTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorranixTxt.Location = New System.Drawing.Point(206, 378)
        Me.NorranixTxt.Name = "NorranixTxt"
        Me.NorranixTxt.Size = New System.Drawing.Size(220, 16)
        Me.NorranixTxt.TabIndex = 393
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(43, 349)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(164, 16)
        Me.Label25.TabIndex = 392
        Me.Label25.Text = "Message Display dist Sec"
        '
        'MsgDistSeconds
        '
        Me.MsgDistSeconds.BackColor = System.Drawing.Color.Gray
        Me.MsgDistSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MsgDistSeconds.Location = New System.Drawing.Point(206, 350)
        Me.MsgDistSeconds.Name = "MsgDistSeconds"
        Me.MsgDistSeconds.Size = New System.Drawing.Size(220, 16)
        Me.MsgDistSeconds.TabIndex = 391
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(43, 318)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(140, 16)
        Me.Label24.TabIndex = 390
        Me.Label24.Text = "Message Display Sec"
        '
        'MsgDisplaySec
        '
        Me.MsgDisplaySec.BackColor = System.Drawing.Color.Gray
        Me.MsgDisplaySec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MsgDisplaySec.Location = New System.Drawing.Point(206, 319)
        Me.MsgDisplaySec.Name = "MsgDisplaySec"
        Me.MsgDisplaySec.Size = New System.Drawing.Size(220, 16)
        Me.MsgDisplaySec.TabIndex = 389
        '
        'ExpDatePicker
        '
        Me.ExpDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ExpDatePicker.Location = New System.Drawing.Point(149, 211)
        Me.ExpDatePicker.Name = "ExpDatePicker"
        Me.ExpDatePicker.Size = New System.Drawing.Size(163, 20)
        Me.ExpDatePicker.TabIndex = 388
        '
        'RegDatePicker
        '
        Me.RegDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RegDatePicker.Location = New System.Drawing.Point(149, 74)
        Me.RegDatePicker.Name = "RegDatePicker"
        Me.RegDatePicker.Size = New System.Drawing.Size(163, 20)
        Me.RegDatePicker.TabIndex = 387
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(44, 211)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 16)
        Me.Label17.TabIndex = 384
        Me.Label17.Text = "ExpiryDat"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(44, 296)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(94, 16)
        Me.Label13.TabIndex = 382
        Me.Label13.Text = "PersonnelMsg"
        '
        'PersonnMsgTxt
        '
        Me.PersonnMsgTxt.BackColor = System.Drawing.Color.Gray
        Me.PersonnMsgTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PersonnMsgTxt.Location = New System.Drawing.Point(150, 296)
        Me.PersonnMsgTxt.Name = "PersonnMsgTxt"
        Me.PersonnMsgTxt.Size = New System.Drawing.Size(276, 16)
        Me.PersonnMsgTxt.TabIndex = 381
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(93, 267)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 16)
        Me.Label15.TabIndex = 380
        Me.Label15.Text = "Status :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(44, 242)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(101, 16)
        Me.Label12.TabIndex = 378
        Me.Label12.Text = "OfflineExpCount"
        '
        'OfflineExpCount
        '
        Me.OfflineExpCount.BackColor = System.Drawing.Color.Gray
        Me.OfflineExpCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfflineExpCount.Location = New System.Drawing.Point(150, 242)
        Me.OfflineExpCount.Name = "OfflineExpCount"
        Me.OfflineExpCount.Size = New System.Drawing.Size(276, 16)
        Me.OfflineExpCount.TabIndex = 377
        '
        'LogPermissTxt
        '
        Me.LogPermissTxt.BackColor = System.Drawing.Color.Gray
        Me.LogPermissTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogPermissTxt.Location = New System.Drawing.Point(150, 268)
        Me.LogPermissTxt.Name = "LogPermissTxt"
        Me.LogPermissTxt.Size = New System.Drawing.Size(269, 16)
        Me.LogPermissTxt.TabIndex = 379
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(44, 186)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 16)
        Me.Label11.TabIndex = 376
        Me.Label11.Text = "SoftType"
        '
        'SoftType
        '
        Me.SoftType.BackColor = System.Drawing.Color.Gray
        Me.SoftType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoftType.Location = New System.Drawing.Point(150, 186)
        Me.SoftType.Name = "SoftType"
        Me.SoftType.Size = New System.Drawing.Size(276, 16)
        Me.SoftType.TabIndex = 375
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(44, 131)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 16)
        Me.Label9.TabIndex = 374
        Me.Label9.Text = "SoftName"
        '
        'SoftNameTXT
        '
        Me.SoftNameTXT.BackColor = System.Drawing.Color.Gray
        Me.SoftNameTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoftNameTXT.Location = New System.Drawing.Point(150, 131)
        Me.SoftNameTXT.Name = "SoftNameTXT"
        Me.SoftNameTXT.Size = New System.Drawing.Size(276, 16)
        Me.SoftNameTXT.TabIndex = 373
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(44, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 16)
        Me.Label8.TabIndex = 372
        Me.Label8.Text = "Email"
        '
        'EmailTxt
        '
        Me.EmailTxt.BackColor = System.Drawing.Color.Gray
        Me.EmailTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailTxt.Location = New System.Drawing.Point(150, 104)
        Me.EmailTxt.Name = "EmailTxt"
        Me.EmailTxt.Size = New System.Drawing.Size(276, 16)
        Me.EmailTxt.TabIndex = 371
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(44, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 16)
        Me.Label6.TabIndex = 370
        Me.Label6.Text = "RegDate"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(44, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 16)
        Me.Label3.TabIndex = 368
        Me.Label3.Text = "ServerID"
        '
        'ServerIDTXT
        '
        Me.ServerIDTXT.BackColor = System.Drawing.Color.Gray
        Me.ServerIDTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServerIDTXT.Location = New System.Drawing.Point(150, 21)
        Me.ServerIDTXT.Name = "ServerIDTXT"
        Me.ServerIDTXT.Size = New System.Drawing.Size(276, 16)
        Me.ServerIDTXT.TabIndex = 367
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(44, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 16)
        Me.Label2.TabIndex = 366
        Me.Label2.Text = "Key"
        '
        'KeyTXT
        '
        Me.KeyTXT.BackColor = System.Drawing.Color.Gray
        Me.KeyTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyTXT.Location = New System.Drawing.Point(150, 48)
        Me.KeyTXT.Name = "KeyTXT"
        Me.KeyTXT.Size = New System.Drawing.Size(276, 16)
        Me.KeyTXT.TabIndex = 365
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(44, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 16)
        Me.Label1.TabIndex = 364
        Me.Label1.Text = "BusinessName"
        '
        'CompNameFrmServer
        '
        Me.CompNameFrmServer.BackColor = System.Drawing.Color.Gray
        Me.CompNameFrmServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompNameFrmServer.Location = New System.Drawing.Point(150, 160)
        Me.CompNameFrmServer.Name = "CompNameFrmServer"
        Me.CompNameFrmServer.Size = New System.Drawing.Size(276, 16)
        Me.CompNameFrmServer.TabIndex = 362
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ERGBindingSource
        '
        Me.ERGBindingSource.DataMember = "ERG"
        Me.ERGBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ERGTableAdapter
        '
        Me.ERGTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ERGTableAdapter = Me.ERGTableAdapter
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
        'ERGBindingNavigator
        '
        Me.ERGBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ERGBindingNavigator.BindingSource = Me.ERGBindingSource
        Me.ERGBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ERGBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ERGBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ERGBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ERGBindingNavigatorSaveItem})
        Me.ERGBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ERGBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ERGBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ERGBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ERGBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ERGBindingNavigator.Name = "ERGBindingNavigator"
        Me.ERGBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ERGBindingNavigator.Size = New System.Drawing.Size(999, 25)
        Me.ERGBindingNavigator.TabIndex = 516
        Me.ERGBindingNavigator.Text = "BindingNavigator1"
        Me.ERGBindingNavigator.Visible = False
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
        'ERGBindingNavigatorSaveItem
        '
        Me.ERGBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ERGBindingNavigatorSaveItem.Image = CType(resources.GetObject("ERGBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ERGBindingNavigatorSaveItem.Name = "ERGBindingNavigatorSaveItem"
        Me.ERGBindingNavigatorSaveItem.Size = New System.Drawing.Size(24, 22)
        Me.ERGBindingNavigatorSaveItem.Text = "Save Data"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(SysErgSerConLabel)
        Me.GroupBox3.Controls.Add(SysErgSysIDLabel)
        Me.GroupBox3.Controls.Add(Me.SysErgSerConTextBox)
        Me.GroupBox3.Controls.Add(Me.SysErgSysIDTextBox)
        Me.GroupBox3.Controls.Add(Me.ERGDataGridView)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(1086, 84)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(119, 21)
        Me.GroupBox3.TabIndex = 517
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ERG From User PC"
        '
        'SysErgSerConTextBox
        '
        Me.SysErgSerConTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ERGBindingSource, "SysErgSerCon", True))
        Me.SysErgSerConTextBox.Location = New System.Drawing.Point(660, 33)
        Me.SysErgSerConTextBox.Name = "SysErgSerConTextBox"
        Me.SysErgSerConTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SysErgSerConTextBox.TabIndex = 1
        '
        'SysErgSysIDTextBox
        '
        Me.SysErgSysIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ERGBindingSource, "SysErgSysID", True))
        Me.SysErgSysIDTextBox.Location = New System.Drawing.Point(106, 33)
        Me.SysErgSysIDTextBox.Name = "SysErgSysIDTextBox"
        Me.SysErgSysIDTextBox.Size = New System.Drawing.Size(388, 20)
        Me.SysErgSysIDTextBox.TabIndex = 2
        '
        'ERGDataGridView
        '
        Me.ERGDataGridView.AutoGenerateColumns = False
        Me.ERGDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ERGDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn21, Me.SysErgExpCount, Me.SysErgPermission, Me.SysErgPersonnelMsg, Me.SysErgSerCon, Me.SysErgWarnSeconds, Me.SysErgDistSeconds, Me.SysErgNorranix})
        Me.ERGDataGridView.DataSource = Me.ERGBindingSource
        Me.ERGDataGridView.Location = New System.Drawing.Point(19, 67)
        Me.ERGDataGridView.Name = "ERGDataGridView"
        Me.ERGDataGridView.RowHeadersWidth = 51
        Me.ERGDataGridView.Size = New System.Drawing.Size(393, 255)
        Me.ERGDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SysErgID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "SysErgID"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 125
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SysErgSysID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "SysErgSysID"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 125
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SysErgRegKey"
        Me.DataGridViewTextBoxColumn3.HeaderText = "SysErgRegKey"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 125
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SysErgRegDate"
        Me.DataGridViewTextBoxColumn4.HeaderText = "SysErgRegDate"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 125
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SysErgEmail"
        Me.DataGridViewTextBoxColumn5.HeaderText = "SysErgEmail"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 125
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SysErgSoftwareName"
        Me.DataGridViewTextBoxColumn6.HeaderText = "SysErgSoftwareName"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 125
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "SysErgBusinessName"
        Me.DataGridViewTextBoxColumn8.HeaderText = "SysErgBusinessName"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 125
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "SysErgSoftwareType"
        Me.DataGridViewTextBoxColumn7.HeaderText = "SysErgSoftwareType"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 125
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "SysErgExpDt"
        Me.DataGridViewTextBoxColumn21.HeaderText = "SysErgExpDt"
        Me.DataGridViewTextBoxColumn21.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 125
        '
        'SysErgExpCount
        '
        Me.SysErgExpCount.DataPropertyName = "SysErgExpCount"
        Me.SysErgExpCount.HeaderText = "SysErgExpCount"
        Me.SysErgExpCount.MinimumWidth = 6
        Me.SysErgExpCount.Name = "SysErgExpCount"
        Me.SysErgExpCount.Width = 125
        '
        'SysErgPermission
        '
        Me.SysErgPermission.DataPropertyName = "SysErgPermission"
        Me.SysErgPermission.HeaderText = "SysErgPermission"
        Me.SysErgPermission.MinimumWidth = 6
        Me.SysErgPermission.Name = "SysErgPermission"
        Me.SysErgPermission.Width = 125
        '
        'SysErgPersonnelMsg
        '
        Me.SysErgPersonnelMsg.DataPropertyName = "SysErgPersonnelMsg"
        Me.SysErgPersonnelMsg.HeaderText = "SysErgPersonnelMsg"
        Me.SysErgPersonnelMsg.MinimumWidth = 6
        Me.SysErgPersonnelMsg.Name = "SysErgPersonnelMsg"
        Me.SysErgPersonnelMsg.Width = 125
        '
        'SysErgSerCon
        '
        Me.SysErgSerCon.DataPropertyName = "SysErgSerCon"
        Me.SysErgSerCon.HeaderText = "SysErgSerCon"
        Me.SysErgSerCon.MinimumWidth = 6
        Me.SysErgSerCon.Name = "SysErgSerCon"
        Me.SysErgSerCon.Width = 125
        '
        'SysErgWarnSeconds
        '
        Me.SysErgWarnSeconds.DataPropertyName = "SysErgWarnSeconds"
        Me.SysErgWarnSeconds.HeaderText = "SysErgWarnSeconds"
        Me.SysErgWarnSeconds.MinimumWidth = 6
        Me.SysErgWarnSeconds.Name = "SysErgWarnSeconds"
        Me.SysErgWarnSeconds.Width = 125
        '
        'SysErgDistSeconds
        '
        Me.SysErgDistSeconds.DataPropertyName = "SysErgDistSeconds"
        Me.SysErgDistSeconds.HeaderText = "SysErgDistSeconds"
        Me.SysErgDistSeconds.MinimumWidth = 6
        Me.SysErgDistSeconds.Name = "SysErgDistSeconds"
        Me.SysErgDistSeconds.Width = 125
        '
        'SysErgNorranix
        '
        Me.SysErgNorranix.DataPropertyName = "SysErgNorranix"
        Me.SysErgNorranix.HeaderText = "SysErgNorranix"
        Me.SysErgNorranix.Name = "SysErgNorranix"
        '
        'VoucherCountTXT
        '
        Me.VoucherCountTXT.Location = New System.Drawing.Point(25, 24)
        Me.VoucherCountTXT.Name = "VoucherCountTXT"
        Me.VoucherCountTXT.Size = New System.Drawing.Size(146, 20)
        Me.VoucherCountTXT.TabIndex = 520
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.VoucherCountTXT)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(1143, 107)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(100, 11)
        Me.GroupBox1.TabIndex = 521
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "VoucherCount"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.ServerStatus)
        Me.GroupBox6.Enabled = False
        Me.GroupBox6.Location = New System.Drawing.Point(1132, 132)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(108, 19)
        Me.GroupBox6.TabIndex = 523
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Server On or Off"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(45, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 13)
        Me.Label14.TabIndex = 457
        Me.Label14.Text = "Server  "
        '
        'ServerStatus
        '
        Me.ServerStatus.AutoSize = True
        Me.ServerStatus.BackColor = System.Drawing.Color.Transparent
        Me.ServerStatus.Location = New System.Drawing.Point(95, 43)
        Me.ServerStatus.Name = "ServerStatus"
        Me.ServerStatus.Size = New System.Drawing.Size(37, 13)
        Me.ServerStatus.TabIndex = 456
        Me.ServerStatus.Text = "Online"
        '
        'SysErgPermissionLabel1
        '
        Me.SysErgPermissionLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ERGBindingSource, "SysErgPermission", True))
        Me.SysErgPermissionLabel1.Location = New System.Drawing.Point(178, 84)
        Me.SysErgPermissionLabel1.Name = "SysErgPermissionLabel1"
        Me.SysErgPermissionLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SysErgPermissionLabel1.TabIndex = 524
        Me.SysErgPermissionLabel1.Text = "Label16"
        '
        'TodayPIC
        '
        Me.TodayPIC.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TodayPIC.Location = New System.Drawing.Point(57, 173)
        Me.TodayPIC.Name = "TodayPIC"
        Me.TodayPIC.Size = New System.Drawing.Size(200, 20)
        Me.TodayPIC.TabIndex = 525
        '
        'SysErgExpDtDateTimePicker
        '
        Me.SysErgExpDtDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ERGBindingSource, "SysErgExpDt", True))
        Me.SysErgExpDtDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SysErgExpDtDateTimePicker.Location = New System.Drawing.Point(141, 39)
        Me.SysErgExpDtDateTimePicker.Name = "SysErgExpDtDateTimePicker"
        Me.SysErgExpDtDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.SysErgExpDtDateTimePicker.TabIndex = 526
        '
        'SysErgExpCountLabel1
        '
        Me.SysErgExpCountLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ERGBindingSource, "SysErgExpCount", True))
        Me.SysErgExpCountLabel1.Location = New System.Drawing.Point(153, 139)
        Me.SysErgExpCountLabel1.Name = "SysErgExpCountLabel1"
        Me.SysErgExpCountLabel1.Size = New System.Drawing.Size(100, 23)
        Me.SysErgExpCountLabel1.TabIndex = 527
        Me.SysErgExpCountLabel1.Text = "Label16"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(SysErgExpCountLabel)
        Me.GroupBox5.Controls.Add(Me.SysErgExpCountLabel1)
        Me.GroupBox5.Controls.Add(SysErgExpDtLabel)
        Me.GroupBox5.Controls.Add(Me.SysErgExpDtDateTimePicker)
        Me.GroupBox5.Controls.Add(Me.TodayPIC)
        Me.GroupBox5.Controls.Add(SysErgPermissionLabel)
        Me.GroupBox5.Controls.Add(Me.SysErgPermissionLabel1)
        Me.GroupBox5.Enabled = False
        Me.GroupBox5.Location = New System.Drawing.Point(1108, 169)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(92, 19)
        Me.GroupBox5.TabIndex = 528
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GroupBox5"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(56, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Button8)
        Me.Panel2.Controls.Add(Me.BranchCombo)
        Me.Panel2.Controls.Add(Me.Button9)
        Me.Panel2.Controls.Add(Me.TransactionsDate)
        Me.Panel2.Controls.Add(Me.patternbtn)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Location = New System.Drawing.Point(564, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(436, 614)
        Me.Panel2.TabIndex = 529
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ratedisplay)
        Me.Panel1.Controls.Add(Me.CloseBK)
        Me.Panel1.Controls.Add(Me.btn8)
        Me.Panel1.Controls.Add(Me.btn9)
        Me.Panel1.Controls.Add(Me.btn7)
        Me.Panel1.Controls.Add(Me.btnclear)
        Me.Panel1.Controls.Add(Me.btn0)
        Me.Panel1.Controls.Add(Me.btn2)
        Me.Panel1.Controls.Add(Me.btn3)
        Me.Panel1.Controls.Add(Me.btn1)
        Me.Panel1.Controls.Add(Me.btn5)
        Me.Panel1.Controls.Add(Me.btn6)
        Me.Panel1.Controls.Add(Me.btn4)
        Me.Panel1.Location = New System.Drawing.Point(11, 67)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(33, 34)
        Me.Panel1.TabIndex = 22449
        '
        'ratedisplay
        '
        Me.ratedisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.ratedisplay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ratedisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ratedisplay.ForeColor = System.Drawing.Color.White
        Me.ratedisplay.Location = New System.Drawing.Point(77, 35)
        Me.ratedisplay.Name = "ratedisplay"
        Me.ratedisplay.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ratedisplay.Size = New System.Drawing.Size(282, 42)
        Me.ratedisplay.TabIndex = 22462
        Me.ratedisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CloseBK
        '
        Me.CloseBK.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.CloseBK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseBK.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CloseBK.FlatAppearance.BorderSize = 0
        Me.CloseBK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.CloseBK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.CloseBK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseBK.ForeColor = System.Drawing.Color.White
        Me.CloseBK.Location = New System.Drawing.Point(269, 368)
        Me.CloseBK.Name = "CloseBK"
        Me.CloseBK.Size = New System.Drawing.Size(90, 90)
        Me.CloseBK.TabIndex = 22461
        Me.CloseBK.Text = "X"
        Me.CloseBK.UseVisualStyleBackColor = False
        '
        'btn8
        '
        Me.btn8.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btn8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn8.FlatAppearance.BorderSize = 0
        Me.btn8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.ForeColor = System.Drawing.Color.White
        Me.btn8.Location = New System.Drawing.Point(173, 82)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(90, 90)
        Me.btn8.TabIndex = 22460
        Me.btn8.Text = "8"
        Me.btn8.UseVisualStyleBackColor = False
        '
        'btn9
        '
        Me.btn9.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btn9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn9.FlatAppearance.BorderSize = 0
        Me.btn9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.ForeColor = System.Drawing.Color.White
        Me.btn9.Location = New System.Drawing.Point(269, 82)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(90, 90)
        Me.btn9.TabIndex = 22459
        Me.btn9.Text = "9"
        Me.btn9.UseVisualStyleBackColor = False
        '
        'btn7
        '
        Me.btn7.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btn7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn7.FlatAppearance.BorderSize = 0
        Me.btn7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.ForeColor = System.Drawing.Color.White
        Me.btn7.Location = New System.Drawing.Point(77, 82)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(90, 90)
        Me.btn7.TabIndex = 22458
        Me.btn7.Text = "7"
        Me.btn7.UseVisualStyleBackColor = False
        '
        'btnclear
        '
        Me.btnclear.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnclear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnclear.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnclear.FlatAppearance.BorderSize = 0
        Me.btnclear.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnclear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btnclear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclear.ForeColor = System.Drawing.Color.White
        Me.btnclear.Location = New System.Drawing.Point(77, 368)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(90, 90)
        Me.btnclear.TabIndex = 22456
        Me.btnclear.Text = "Clear"
        Me.btnclear.UseVisualStyleBackColor = False
        '
        'btn0
        '
        Me.btn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btn0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn0.FlatAppearance.BorderSize = 0
        Me.btn0.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.ForeColor = System.Drawing.Color.White
        Me.btn0.Location = New System.Drawing.Point(173, 368)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(90, 90)
        Me.btn0.TabIndex = 22455
        Me.btn0.Text = "0"
        Me.btn0.UseVisualStyleBackColor = False
        '
        'btn2
        '
        Me.btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn2.FlatAppearance.BorderSize = 0
        Me.btn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.ForeColor = System.Drawing.Color.White
        Me.btn2.Location = New System.Drawing.Point(173, 273)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(90, 90)
        Me.btn2.TabIndex = 22454
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = False
        '
        'btn3
        '
        Me.btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn3.FlatAppearance.BorderSize = 0
        Me.btn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.ForeColor = System.Drawing.Color.White
        Me.btn3.Location = New System.Drawing.Point(269, 273)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(90, 90)
        Me.btn3.TabIndex = 22453
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = False
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn1.FlatAppearance.BorderSize = 0
        Me.btn1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.ForeColor = System.Drawing.Color.White
        Me.btn1.Location = New System.Drawing.Point(77, 273)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(90, 90)
        Me.btn1.TabIndex = 22452
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = False
        '
        'btn5
        '
        Me.btn5.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btn5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn5.FlatAppearance.BorderSize = 0
        Me.btn5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.ForeColor = System.Drawing.Color.White
        Me.btn5.Location = New System.Drawing.Point(173, 178)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(90, 90)
        Me.btn5.TabIndex = 22451
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = False
        '
        'btn6
        '
        Me.btn6.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btn6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn6.FlatAppearance.BorderSize = 0
        Me.btn6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.ForeColor = System.Drawing.Color.White
        Me.btn6.Location = New System.Drawing.Point(269, 178)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(90, 90)
        Me.btn6.TabIndex = 22450
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = False
        '
        'btn4
        '
        Me.btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn4.FlatAppearance.BorderSize = 0
        Me.btn4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.btn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.ForeColor = System.Drawing.Color.White
        Me.btn4.Location = New System.Drawing.Point(77, 178)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(90, 90)
        Me.btn4.TabIndex = 22449
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.CheckBox1)
        Me.Panel4.Controls.Add(Me.LoginBTN)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 554)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(436, 60)
        Me.Panel4.TabIndex = 22452
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(11, 35)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox1.TabIndex = 503
        Me.CheckBox1.Text = "Remember Password"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'LoginBTN
        '
        Me.LoginBTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.LoginBTN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LoginBTN.Enabled = False
        Me.LoginBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.LoginBTN.FlatAppearance.BorderSize = 0
        Me.LoginBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.LoginBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.LoginBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoginBTN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginBTN.ForeColor = System.Drawing.Color.White
        Me.LoginBTN.Location = New System.Drawing.Point(277, 9)
        Me.LoginBTN.Name = "LoginBTN"
        Me.LoginBTN.Size = New System.Drawing.Size(149, 40)
        Me.LoginBTN.TabIndex = 490
        Me.LoginBTN.Text = "Login"
        Me.LoginBTN.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.LinkLabel6)
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.SoftNameLbl)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(436, 52)
        Me.Panel3.TabIndex = 22450
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Silver
        Me.Label27.Location = New System.Drawing.Point(8, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 13)
        Me.Label27.TabIndex = 523
        Me.Label27.Text = "09/11/2026"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel6.ForeColor = System.Drawing.Color.Red
        Me.LinkLabel6.LinkColor = System.Drawing.Color.White
        Me.LinkLabel6.Location = New System.Drawing.Point(248, 6)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(97, 13)
        Me.LinkLabel6.TabIndex = 522
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "www.posvendor.example"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(350, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(79, 35)
        Me.Button4.TabIndex = 520
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'SoftNameLbl
        '
        Me.SoftNameLbl.AutoSize = True
        Me.SoftNameLbl.ForeColor = System.Drawing.Color.White
        Me.SoftNameLbl.Location = New System.Drawing.Point(8, 6)
        Me.SoftNameLbl.Name = "SoftNameLbl"
        Me.SoftNameLbl.Size = New System.Drawing.Size(104, 13)
        Me.SoftNameLbl.TabIndex = 521
        Me.SoftNameLbl.Text = "DordaFen POS v610"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(26, 315)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(124, 31)
        Me.Button8.TabIndex = 518
        Me.Button8.Text = "Branch"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'BranchCombo
        '
        Me.BranchCombo.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCombo.DisplayMember = "BranchName"
        Me.BranchCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCombo.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BranchCombo.FormattingEnabled = True
        Me.BranchCombo.Location = New System.Drawing.Point(149, 315)
        Me.BranchCombo.Name = "BranchCombo"
        Me.BranchCombo.Size = New System.Drawing.Size(273, 31)
        Me.BranchCombo.TabIndex = 3
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(26, 356)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(124, 20)
        Me.Button9.TabIndex = 521
        Me.Button9.Text = "Transactions Date"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'TransactionsDate
        '
        Me.TransactionsDate.Enabled = False
        Me.TransactionsDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TransactionsDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TransactionsDate.Location = New System.Drawing.Point(149, 356)
        Me.TransactionsDate.Name = "TransactionsDate"
        Me.TransactionsDate.Size = New System.Drawing.Size(273, 20)
        Me.TransactionsDate.TabIndex = 520
        '
        'patternbtn
        '
        Me.patternbtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.patternbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.patternbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.patternbtn.FlatAppearance.BorderSize = 0
        Me.patternbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.patternbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.patternbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.patternbtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patternbtn.ForeColor = System.Drawing.Color.White
        Me.patternbtn.Image = CType(resources.GetObject("patternbtn.Image"), System.Drawing.Image)
        Me.patternbtn.Location = New System.Drawing.Point(364, 235)
        Me.patternbtn.Name = "patternbtn"
        Me.patternbtn.Size = New System.Drawing.Size(58, 70)
        Me.patternbtn.TabIndex = 22451
        Me.patternbtn.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(26, 275)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(124, 30)
        Me.Button7.TabIndex = 517
        Me.Button7.Text = "Password"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(26, 235)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(124, 30)
        Me.Button3.TabIndex = 516
        Me.Button3.Text = "User Name"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(149, 235)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(228, 30)
        Me.TextBox1.TabIndex = 11
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.Location = New System.Drawing.Point(149, 275)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox2.Size = New System.Drawing.Size(228, 30)
        Me.TextBox2.TabIndex = 12
        '
        'AppPnl
        '
        Me.AppPnl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.AppPnl.Controls.Add(Me.Button6)
        Me.AppPnl.Controls.Add(Me.Button5)
        Me.AppPnl.Controls.Add(Me.ERPBtn)
        Me.AppPnl.Location = New System.Drawing.Point(1028, 278)
        Me.AppPnl.Name = "AppPnl"
        Me.AppPnl.Size = New System.Drawing.Size(34, 23)
        Me.AppPnl.TabIndex = 516
        Me.AppPnl.Visible = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(115, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(149, 49)
        Me.Button6.TabIndex = 461
        Me.Button6.Text = "CEO Dashboard"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(-2, 48)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(266, 49)
        Me.Button5.TabIndex = 460
        Me.Button5.Text = "Trading POS"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = False
        '
        'ERPBtn
        '
        Me.ERPBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ERPBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ERPBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ERPBtn.FlatAppearance.BorderSize = 0
        Me.ERPBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ERPBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ERPBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ERPBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ERPBtn.ForeColor = System.Drawing.Color.White
        Me.ERPBtn.Location = New System.Drawing.Point(36, 96)
        Me.ERPBtn.Name = "ERPBtn"
        Me.ERPBtn.Size = New System.Drawing.Size(230, 49)
        Me.ERPBtn.TabIndex = 459
        Me.ERPBtn.Text = "DordaFen ERP"
        Me.ERPBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ERPBtn.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Crimson
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(1195, 411)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(58, 68)
        Me.Button2.TabIndex = 515
        Me.Button2.UseVisualStyleBackColor = False
        '
        'SrvLnkTxt
        '
        Me.SrvLnkTxt.Enabled = False
        Me.SrvLnkTxt.Location = New System.Drawing.Point(1020, 602)
        Me.SrvLnkTxt.Name = "SrvLnkTxt"
        Me.SrvLnkTxt.Size = New System.Drawing.Size(250, 20)
        Me.SrvLnkTxt.TabIndex = 522
        Me.SrvLnkTxt.Text = "Data Source=sql.registration.example;Initial Catalog=REGISTRATION_DB;Persist Security Info=True;User ID=DB_USER;Password=DB_PASSWORD"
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
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(UsrPinLabel)
        Me.GroupBox8.Controls.Add(Me.UsrPinTextBox)
        Me.GroupBox8.Controls.Add(BranchAccessLabel)
        Me.GroupBox8.Controls.Add(Me.BranchAccessTextBox)
        Me.GroupBox8.Controls.Add(AllowedPCLabel)
        Me.GroupBox8.Controls.Add(UsrBranchLabel)
        Me.GroupBox8.Controls.Add(Me.AllowedPCTextBox)
        Me.GroupBox8.Controls.Add(Me.UserNameTextBox1)
        Me.GroupBox8.Controls.Add(Me.UsrBranchTextBox)
        Me.GroupBox8.Controls.Add(UserNameLabel1)
        Me.GroupBox8.Controls.Add(UserRollLabel1)
        Me.GroupBox8.Controls.Add(Me.PasswordTextBox1)
        Me.GroupBox8.Controls.Add(Me.UserRollTextBox1)
        Me.GroupBox8.Controls.Add(PasswordLabel1)
        Me.GroupBox8.Enabled = False
        Me.GroupBox8.Location = New System.Drawing.Point(1168, 21)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(126, 19)
        Me.GroupBox8.TabIndex = 530
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "username password search"
        '
        'UsrPinTextBox
        '
        Me.UsrPinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "UsrPin", True))
        Me.UsrPinTextBox.Location = New System.Drawing.Point(121, 215)
        Me.UsrPinTextBox.Name = "UsrPinTextBox"
        Me.UsrPinTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UsrPinTextBox.TabIndex = 13
        '
        'BranchAccessTextBox
        '
        Me.BranchAccessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "BranchAccess", True))
        Me.BranchAccessTextBox.Location = New System.Drawing.Point(121, 185)
        Me.BranchAccessTextBox.Name = "BranchAccessTextBox"
        Me.BranchAccessTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BranchAccessTextBox.TabIndex = 11
        '
        'AllowedPCTextBox
        '
        Me.AllowedPCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "AllowedPC", True))
        Me.AllowedPCTextBox.Location = New System.Drawing.Point(108, 160)
        Me.AllowedPCTextBox.Name = "AllowedPCTextBox"
        Me.AllowedPCTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AllowedPCTextBox.TabIndex = 3
        '
        'UserNameTextBox1
        '
        Me.UserNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "UserName", True))
        Me.UserNameTextBox1.Location = New System.Drawing.Point(108, 49)
        Me.UserNameTextBox1.Name = "UserNameTextBox1"
        Me.UserNameTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.UserNameTextBox1.TabIndex = 1
        '
        'UsrBranchTextBox
        '
        Me.UsrBranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "UsrBranch", True))
        Me.UsrBranchTextBox.Location = New System.Drawing.Point(108, 124)
        Me.UsrBranchTextBox.Name = "UsrBranchTextBox"
        Me.UsrBranchTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UsrBranchTextBox.TabIndex = 1
        '
        'PasswordTextBox1
        '
        Me.PasswordTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "Password", True))
        Me.PasswordTextBox1.Location = New System.Drawing.Point(108, 75)
        Me.PasswordTextBox1.Name = "PasswordTextBox1"
        Me.PasswordTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.PasswordTextBox1.TabIndex = 3
        '
        'UserRollTextBox1
        '
        Me.UserRollTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserAcc2BindingSource, "UserRoll", True))
        Me.UserRollTextBox1.Location = New System.Drawing.Point(108, 98)
        Me.UserRollTextBox1.Name = "UserRollTextBox1"
        Me.UserRollTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.UserRollTextBox1.TabIndex = 1
        '
        'UsrPrmissBindingSource
        '
        Me.UsrPrmissBindingSource.DataMember = "UsrPrmiss"
        Me.UsrPrmissBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'UsrPrmissTableAdapter
        '
        Me.UsrPrmissTableAdapter.ClearBeforeFill = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(PViewLabel)
        Me.GroupBox7.Controls.Add(Me.PViewTextBox)
        Me.GroupBox7.Controls.Add(PVoucherLabel)
        Me.GroupBox7.Controls.Add(Me.PVoucherTextBox)
        Me.GroupBox7.Controls.Add(PerUserNameLabel)
        Me.GroupBox7.Controls.Add(Me.PerUserNameTextBox)
        Me.GroupBox7.Enabled = False
        Me.GroupBox7.Location = New System.Drawing.Point(1101, 280)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(111, 21)
        Me.GroupBox7.TabIndex = 531
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "AppPermission"
        '
        'PViewTextBox
        '
        Me.PViewTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PView", True))
        Me.PViewTextBox.Location = New System.Drawing.Point(109, 69)
        Me.PViewTextBox.Name = "PViewTextBox"
        Me.PViewTextBox.Size = New System.Drawing.Size(177, 20)
        Me.PViewTextBox.TabIndex = 1
        '
        'PVoucherTextBox
        '
        Me.PVoucherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PVoucher", True))
        Me.PVoucherTextBox.Location = New System.Drawing.Point(109, 42)
        Me.PVoucherTextBox.Name = "PVoucherTextBox"
        Me.PVoucherTextBox.Size = New System.Drawing.Size(177, 20)
        Me.PVoucherTextBox.TabIndex = 1
        '
        'PerUserNameTextBox
        '
        Me.PerUserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource, "PerUserName", True))
        Me.PerUserNameTextBox.Location = New System.Drawing.Point(110, 17)
        Me.PerUserNameTextBox.Name = "PerUserNameTextBox"
        Me.PerUserNameTextBox.Size = New System.Drawing.Size(176, 20)
        Me.PerUserNameTextBox.TabIndex = 1
        '
        'PcnameTXT
        '
        Me.PcnameTXT.Location = New System.Drawing.Point(118, 28)
        Me.PcnameTXT.Name = "PcnameTXT"
        Me.PcnameTXT.Size = New System.Drawing.Size(100, 20)
        Me.PcnameTXT.TabIndex = 4
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'BranchBackColorTextBox
        '
        Me.BranchBackColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BranchHeadTblBindingSource, "BranchBackColor", True))
        Me.BranchBackColorTextBox.Location = New System.Drawing.Point(128, 63)
        Me.BranchBackColorTextBox.Name = "BranchBackColorTextBox"
        Me.BranchBackColorTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BranchBackColorTextBox.TabIndex = 532
        '
        'DBverTBLBindingSource
        '
        Me.DBverTBLBindingSource.DataMember = "DBverTBL"
        Me.DBverTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DBverTBLTableAdapter
        '
        Me.DBverTBLTableAdapter.ClearBeforeFill = True
        '
        'RegBtn
        '
        Me.RegBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.RegBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RegBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RegBtn.FlatAppearance.BorderSize = 0
        Me.RegBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.RegBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.RegBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RegBtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegBtn.ForeColor = System.Drawing.Color.White
        Me.RegBtn.Location = New System.Drawing.Point(8, 9)
        Me.RegBtn.Name = "RegBtn"
        Me.RegBtn.Size = New System.Drawing.Size(112, 25)
        Me.RegBtn.TabIndex = 534
        Me.RegBtn.Text = "Register"
        Me.RegBtn.UseVisualStyleBackColor = False
        '
        'SysErgExpDtLabel2
        '
        Me.SysErgExpDtLabel2.AutoSize = True
        Me.SysErgExpDtLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ERGBindingSource, "SysErgExpDt", True))
        Me.SysErgExpDtLabel2.Location = New System.Drawing.Point(1090, 639)
        Me.SysErgExpDtLabel2.Name = "SysErgExpDtLabel2"
        Me.SysErgExpDtLabel2.Size = New System.Drawing.Size(39, 13)
        Me.SysErgExpDtLabel2.TabIndex = 544
        Me.SysErgExpDtLabel2.Text = "Label1"
        '
        'DBVerLabel1
        '
        Me.DBVerLabel1.AutoSize = True
        Me.DBVerLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DBverTBLBindingSource, "DBVer", True))
        Me.DBVerLabel1.Location = New System.Drawing.Point(82, 588)
        Me.DBVerLabel1.Name = "DBVerLabel1"
        Me.DBVerLabel1.Size = New System.Drawing.Size(13, 13)
        Me.DBVerLabel1.TabIndex = 543
        Me.DBVerLabel1.Text = "0"
        '
        'SoftTypeLBL
        '
        Me.SoftTypeLBL.AutoSize = True
        Me.SoftTypeLBL.Location = New System.Drawing.Point(82, 568)
        Me.SoftTypeLBL.Name = "SoftTypeLBL"
        Me.SoftTypeLBL.Size = New System.Drawing.Size(13, 13)
        Me.SoftTypeLBL.TabIndex = 542
        Me.SoftTypeLBL.Text = "0"
        '
        'PermissionLBL
        '
        Me.PermissionLBL.AutoSize = True
        Me.PermissionLBL.Location = New System.Drawing.Point(82, 527)
        Me.PermissionLBL.Name = "PermissionLBL"
        Me.PermissionLBL.Size = New System.Drawing.Size(13, 13)
        Me.PermissionLBL.TabIndex = 541
        Me.PermissionLBL.Text = "0"
        '
        'SysErgRegKeyLabel1
        '
        Me.SysErgRegKeyLabel1.AutoSize = True
        Me.SysErgRegKeyLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ERGBindingSource, "SysErgRegKey", True))
        Me.SysErgRegKeyLabel1.Location = New System.Drawing.Point(82, 505)
        Me.SysErgRegKeyLabel1.Name = "SysErgRegKeyLabel1"
        Me.SysErgRegKeyLabel1.Size = New System.Drawing.Size(13, 13)
        Me.SysErgRegKeyLabel1.TabIndex = 540
        Me.SysErgRegKeyLabel1.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(12, 547)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 13)
        Me.Label18.TabIndex = 539
        Me.Label18.Text = "Validity       :"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(12, 568)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 13)
        Me.Label19.TabIndex = 538
        Me.Label19.Text = "Package    :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(12, 527)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 13)
        Me.Label20.TabIndex = 537
        Me.Label20.Text = "Status        :"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(12, 505)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 13)
        Me.Label21.TabIndex = 536
        Me.Label21.Text = "Key            :"
        '
        'BlinkMsgTimer
        '
        Me.BlinkMsgTimer.Interval = 200
        '
        'SysErgPersonnelMsgLabel1
        '
        Me.SysErgPersonnelMsgLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ERGBindingSource, "SysErgPersonnelMsg", True))
        Me.SysErgPersonnelMsgLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SysErgPersonnelMsgLabel1.Location = New System.Drawing.Point(12, 107)
        Me.SysErgPersonnelMsgLabel1.Name = "SysErgPersonnelMsgLabel1"
        Me.SysErgPersonnelMsgLabel1.Size = New System.Drawing.Size(546, 58)
        Me.SysErgPersonnelMsgLabel1.TabIndex = 545
        Me.SysErgPersonnelMsgLabel1.Text = "Label1"
        Me.SysErgPersonnelMsgLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(489, 25)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(69, 13)
        Me.LinkLabel2.TabIndex = 547
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "What Is New"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(453, 6)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(105, 13)
        Me.LinkLabel1.TabIndex = 546
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Update New Version"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(241, 588)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(309, 15)
        Me.Label22.TabIndex = 548
        Me.Label22.Text = "© 2026 DordaFen Software Solutions. All rights reserved."
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1259, 489)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(64, 33)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(999, 612)
        Me.ShapeContainer1.TabIndex = 549
        Me.ShapeContainer1.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(BranchBackColorLabel)
        Me.GroupBox9.Controls.Add(Me.BranchBackColorTextBox)
        Me.GroupBox9.Controls.Add(Label16)
        Me.GroupBox9.Controls.Add(Me.PcnameTXT)
        Me.GroupBox9.Controls.Add(Me.DTConText)
        Me.GroupBox9.Enabled = False
        Me.GroupBox9.Location = New System.Drawing.Point(1108, 328)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(139, 13)
        Me.GroupBox9.TabIndex = 550
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "GroupBox9"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 169)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(546, 277)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 551
        Me.PictureBox1.TabStop = False
        '
        'BlaclistAllCode
        '
        Me.BlaclistAllCode.Location = New System.Drawing.Point(22, 24)
        Me.BlaclistAllCode.Name = "BlaclistAllCode"
        Me.BlaclistAllCode.Size = New System.Drawing.Size(361, 20)
        Me.BlaclistAllCode.TabIndex = 552
        '
        'PCCodeWOPCNM
        '
        Me.PCCodeWOPCNM.Location = New System.Drawing.Point(22, 56)
        Me.PCCodeWOPCNM.Name = "PCCodeWOPCNM"
        Me.PCCodeWOPCNM.Size = New System.Drawing.Size(361, 20)
        Me.PCCodeWOPCNM.TabIndex = 553
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.PCCodeWOPCNM)
        Me.GroupBox10.Controls.Add(Me.BlaclistAllCode)
        Me.GroupBox10.Enabled = False
        Me.GroupBox10.Location = New System.Drawing.Point(1110, 198)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(137, 20)
        Me.GroupBox10.TabIndex = 554
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "BlackListed"
        '
        'ComStateTxt
        '
        Me.ComStateTxt.Enabled = False
        Me.ComStateTxt.Location = New System.Drawing.Point(1034, 470)
        Me.ComStateTxt.Name = "ComStateTxt"
        Me.ComStateTxt.Size = New System.Drawing.Size(150, 20)
        Me.ComStateTxt.TabIndex = 555
        '
        'ComTaxTypeTxt
        '
        Me.ComTaxTypeTxt.Enabled = False
        Me.ComTaxTypeTxt.Location = New System.Drawing.Point(1034, 497)
        Me.ComTaxTypeTxt.Name = "ComTaxTypeTxt"
        Me.ComTaxTypeTxt.Size = New System.Drawing.Size(150, 20)
        Me.ComTaxTypeTxt.TabIndex = 556
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Crimson
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(1078, 532)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 68)
        Me.Button1.TabIndex = 557
        Me.Button1.UseVisualStyleBackColor = False
        '
        'UsrPrmissBindingSource1
        '
        Me.UsrPrmissBindingSource1.DataMember = "UsrPrmiss"
        Me.UsrPrmissBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'PViewTextBox1
        '
        Me.PViewTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsrPrmissBindingSource1, "PView", True))
        Me.PViewTextBox1.Enabled = False
        Me.PViewTextBox1.Location = New System.Drawing.Point(1098, 367)
        Me.PViewTextBox1.Name = "PViewTextBox1"
        Me.PViewTextBox1.Size = New System.Drawing.Size(186, 20)
        Me.PViewTextBox1.TabIndex = 1
        '
        'SysErgWarnSecondsTextBox
        '
        Me.SysErgWarnSecondsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ERGBindingSource, "SysErgWarnSeconds", True))
        Me.SysErgWarnSecondsTextBox.Enabled = False
        Me.SysErgWarnSecondsTextBox.Location = New System.Drawing.Point(1041, 401)
        Me.SysErgWarnSecondsTextBox.Name = "SysErgWarnSecondsTextBox"
        Me.SysErgWarnSecondsTextBox.Size = New System.Drawing.Size(141, 20)
        Me.SysErgWarnSecondsTextBox.TabIndex = 1
        '
        'activebtn
        '
        Me.activebtn.BackColor = System.Drawing.Color.Crimson
        Me.activebtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.activebtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.activebtn.FlatAppearance.BorderSize = 0
        Me.activebtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.activebtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.activebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.activebtn.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.activebtn.ForeColor = System.Drawing.Color.White
        Me.activebtn.Image = CType(resources.GetObject("activebtn.Image"), System.Drawing.Image)
        Me.activebtn.Location = New System.Drawing.Point(1148, 533)
        Me.activebtn.Name = "activebtn"
        Me.activebtn.Size = New System.Drawing.Size(59, 68)
        Me.activebtn.TabIndex = 558
        Me.activebtn.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 5000
        '
        'SysErgDistSecondsTextBox
        '
        Me.SysErgDistSecondsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ERGBindingSource, "SysErgDistSeconds", True))
        Me.SysErgDistSecondsTextBox.Enabled = False
        Me.SysErgDistSecondsTextBox.Location = New System.Drawing.Point(1041, 441)
        Me.SysErgDistSecondsTextBox.Name = "SysErgDistSecondsTextBox"
        Me.SysErgDistSecondsTextBox.Size = New System.Drawing.Size(141, 20)
        Me.SysErgDistSecondsTextBox.TabIndex = 1
        '
        'RegisterBlinkTimer
        '
        Me.RegisterBlinkTimer.Interval = 200
        '
        'SysErgExpDtDateTimePicker1
        '
        Me.SysErgExpDtDateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ERGBindingSource, "SysErgExpDt", True))
        Me.SysErgExpDtDateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SysErgExpDtDateTimePicker1.Location = New System.Drawing.Point(1084, 669)
        Me.SysErgExpDtDateTimePicker1.Name = "SysErgExpDtDateTimePicker1"
        Me.SysErgExpDtDateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.SysErgExpDtDateTimePicker1.TabIndex = 1
        '
        'ExpDays
        '
        Me.ExpDays.AutoSize = True
        Me.ExpDays.Location = New System.Drawing.Point(82, 547)
        Me.ExpDays.Name = "ExpDays"
        Me.ExpDays.Size = New System.Drawing.Size(45, 13)
        Me.ExpDays.TabIndex = 560
        Me.ExpDays.Text = "Label26"
        '
        'POSLogo
        '
        Me.POSLogo.BackColor = System.Drawing.Color.Transparent
        Me.POSLogo.Image = CType(resources.GetObject("POSLogo.Image"), System.Drawing.Image)
        Me.POSLogo.Location = New System.Drawing.Point(1020, 121)
        Me.POSLogo.Name = "POSLogo"
        Me.POSLogo.Size = New System.Drawing.Size(80, 36)
        Me.POSLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.POSLogo.TabIndex = 561
        Me.POSLogo.TabStop = False
        '
        'MasterLoginTxt
        '
        Me.MasterLoginTxt.Location = New System.Drawing.Point(1110, 242)
        Me.MasterLoginTxt.Name = "MasterLoginTxt"
        Me.MasterLoginTxt.Size = New System.Drawing.Size(100, 20)
        Me.MasterLoginTxt.TabIndex = 22453
        '
        'SysErgEmailLabel1
        '
        Me.SysErgEmailLabel1.AutoSize = True
        Me.SysErgEmailLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ERGBindingSource, "SysErgEmail", True))
        Me.SysErgEmailLabel1.Location = New System.Drawing.Point(82, 487)
        Me.SysErgEmailLabel1.Name = "SysErgEmailLabel1"
        Me.SysErgEmailLabel1.Size = New System.Drawing.Size(13, 13)
        Me.SysErgEmailLabel1.TabIndex = 1
        Me.SysErgEmailLabel1.Text = "0"
        '
        'PaymentFileOnlineGridView
        '
        Me.PaymentFileOnlineGridView.AllowUserToAddRows = False
        Me.PaymentFileOnlineGridView.AllowUserToDeleteRows = False
        Me.PaymentFileOnlineGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PaymentFileOnlineGridView.Location = New System.Drawing.Point(870, 639)
        Me.PaymentFileOnlineGridView.Name = "PaymentFileOnlineGridView"
        Me.PaymentFileOnlineGridView.ReadOnly = True
        Me.PaymentFileOnlineGridView.Size = New System.Drawing.Size(138, 55)
        Me.PaymentFileOnlineGridView.TabIndex = 22454
        '
        'Login02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(999, 612)
        Me.Controls.Add(Me.PaymentFileOnlineGridView)
        Me.Controls.Add(SysErgEmailLabel)
        Me.Controls.Add(Me.SysErgEmailLabel1)
        Me.Controls.Add(Me.MasterLoginTxt)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.POSLogo)
        Me.Controls.Add(Me.ExpDays)
        Me.Controls.Add(SysErgExpDtLabel1)
        Me.Controls.Add(Me.SysErgExpDtDateTimePicker1)
        Me.Controls.Add(Me.AppPnl)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.SrvLnkTxt)
        Me.Controls.Add(SysErgDistSecondsLabel)
        Me.Controls.Add(Me.SysErgDistSecondsTextBox)
        Me.Controls.Add(Me.activebtn)
        Me.Controls.Add(SysErgWarnSecondsLabel)
        Me.Controls.Add(Me.SysErgWarnSecondsTextBox)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(PViewLabel1)
        Me.Controls.Add(Me.PViewTextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComTaxTypeTxt)
        Me.Controls.Add(Me.ComStateTxt)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.SysErgPersonnelMsgLabel1)
        Me.Controls.Add(Me.SysErgExpDtLabel2)
        Me.Controls.Add(Me.DBVerLabel1)
        Me.Controls.Add(Me.SoftTypeLBL)
        Me.Controls.Add(Me.PermissionLBL)
        Me.Controls.Add(Me.SysErgRegKeyLabel1)
        Me.Controls.Add(RPDBVersionLabel)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.RegBtn)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.ERGBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Login02"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ERGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ERGBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ERGBindingNavigator.ResumeLayout(False)
        Me.ERGBindingNavigator.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ERGDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AppPnl.ResumeLayout(False)
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.UsrPrmissBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.DBverTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.UsrPrmissBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentFileOnlineGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
