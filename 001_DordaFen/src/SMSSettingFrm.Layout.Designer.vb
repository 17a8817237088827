Partial Class SMSSettingFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SMSSetAPI1Label As System.Windows.Forms.Label
        Dim SMSSetUserNameLabel As System.Windows.Forms.Label
        Dim SMSSetAPI2Label As System.Windows.Forms.Label
        Dim SMSSetPasswordLabel As System.Windows.Forms.Label
        Dim SMSSetAPI3Label As System.Windows.Forms.Label
        Dim SMSSetAPI4Label As System.Windows.Forms.Label
        Dim SMSSetAPI5Label As System.Windows.Forms.Label
        Dim SMSSetWebsiteLabel As System.Windows.Forms.Label
        Dim SMSSettCountryCodeLabel As System.Windows.Forms.Label
        Dim SMSSettCountryCodeLabel1 As System.Windows.Forms.Label
        Dim SMSSenderLabel As System.Windows.Forms.Label
        Dim SMSSenderCodeLabel As System.Windows.Forms.Label
        Dim SMSTemplateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SMSSettingFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SMSSettingsTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.SMSSettingsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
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
        Me.SMSSettingsTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SMSSetAPI1TextBox = New System.Windows.Forms.TextBox()
        Me.SMSSetUserNameTextBox = New System.Windows.Forms.TextBox()
        Me.SMSSetAPI2TextBox = New System.Windows.Forms.TextBox()
        Me.SMSSetPasswordTextBox = New System.Windows.Forms.TextBox()
        Me.SMSSetAPI3TextBox = New System.Windows.Forms.TextBox()
        Me.SMSSetAPI4TextBox = New System.Windows.Forms.TextBox()
        Me.SMSSetAPI5TextBox = New System.Windows.Forms.TextBox()
        Me.SMSSetWebsiteTextBox = New System.Windows.Forms.TextBox()
        Me.SettingsBtn = New System.Windows.Forms.Button()
        Me.SMSBtn = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SMSSenderCodeTextBox = New System.Windows.Forms.TextBox()
        Me.SMSSenderTextBox = New System.Windows.Forms.TextBox()
        Me.SMSSettCountryCodeTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.OutBoxBtn = New System.Windows.Forms.Button()
        Me.BulkSmsBtn = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LoadNumberBtn = New System.Windows.Forms.Button()
        Me.SendSingleBtn = New System.Windows.Forms.Button()
        Me.MobnoTxt = New System.Windows.Forms.TextBox()
        Me.SMSSettCountryCodeTextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CenterTxt = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.CountryCode = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PasswordTxt = New System.Windows.Forms.TextBox()
        Me.UserTxt = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PlayBtn = New System.Windows.Forms.Button()
        Me.LineCountLBL = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TotalCountLBL = New System.Windows.Forms.Label()
        Me.LoadBtn = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.SMSStoreTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMSStoreTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.SMSTempl = New System.Windows.Forms.ComboBox()
        Me.SMSTemplateTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SMStxt = New System.Windows.Forms.TextBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ApiLindSentTxt = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.PartyName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AutoSMSsendTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SMSMobNo = New System.Windows.Forms.TextBox()
        Me.SMSConCode = New System.Windows.Forms.TextBox()
        Me.BulkSMSTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SMSSettCountryCodeTextBox2 = New System.Windows.Forms.TextBox()
        Me.AutoCloseTimer = New System.Windows.Forms.Timer(Me.components)
        Me.AutoCloseLbl = New System.Windows.Forms.Label()
        Me.SMSSettingsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SMSSettingsTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.SMSStoreTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SMSStoreTBLTableAdapter()
        Me.SMSTemplateTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SMSTemplateTBLTableAdapter()
        Me.SMSTemplateTextBox = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        SMSSetAPI1Label = New System.Windows.Forms.Label()
        SMSSetUserNameLabel = New System.Windows.Forms.Label()
        SMSSetAPI2Label = New System.Windows.Forms.Label()
        SMSSetPasswordLabel = New System.Windows.Forms.Label()
        SMSSetAPI3Label = New System.Windows.Forms.Label()
        SMSSetAPI4Label = New System.Windows.Forms.Label()
        SMSSetAPI5Label = New System.Windows.Forms.Label()
        SMSSetWebsiteLabel = New System.Windows.Forms.Label()
        SMSSettCountryCodeLabel = New System.Windows.Forms.Label()
        SMSSettCountryCodeLabel1 = New System.Windows.Forms.Label()
        SMSSenderLabel = New System.Windows.Forms.Label()
        SMSSenderCodeLabel = New System.Windows.Forms.Label()
        SMSTemplateLabel = New System.Windows.Forms.Label()
        CType(Me.SMSSettingsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SMSSettingsTBLBindingNavigator.SuspendLayout()
        CType(Me.SMSSettingsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.SMSStoreTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMSStoreTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMSTemplateTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SMSSetAPI1Label
        '
        SMSSetAPI1Label.AutoSize = True
        SMSSetAPI1Label.Location = New System.Drawing.Point(41, 48)
        SMSSetAPI1Label.Name = "SMSSetAPI1Label"
        SMSSetAPI1Label.Size = New System.Drawing.Size(75, 13)
        SMSSetAPI1Label.TabIndex = 2
        SMSSetAPI1Label.Text = "SMSSet API1:"
        '
        'SMSSetUserNameLabel
        '
        SMSSetUserNameLabel.AutoSize = True
        SMSSetUserNameLabel.Location = New System.Drawing.Point(11, 74)
        SMSSetUserNameLabel.Name = "SMSSetUserNameLabel"
        SMSSetUserNameLabel.Size = New System.Drawing.Size(105, 13)
        SMSSetUserNameLabel.TabIndex = 4
        SMSSetUserNameLabel.Text = "SMSSet User Name:"
        '
        'SMSSetAPI2Label
        '
        SMSSetAPI2Label.AutoSize = True
        SMSSetAPI2Label.Location = New System.Drawing.Point(41, 100)
        SMSSetAPI2Label.Name = "SMSSetAPI2Label"
        SMSSetAPI2Label.Size = New System.Drawing.Size(75, 13)
        SMSSetAPI2Label.TabIndex = 6
        SMSSetAPI2Label.Text = "SMSSet API2:"
        '
        'SMSSetPasswordLabel
        '
        SMSSetPasswordLabel.AutoSize = True
        SMSSetPasswordLabel.Location = New System.Drawing.Point(18, 126)
        SMSSetPasswordLabel.Name = "SMSSetPasswordLabel"
        SMSSetPasswordLabel.Size = New System.Drawing.Size(98, 13)
        SMSSetPasswordLabel.TabIndex = 8
        SMSSetPasswordLabel.Text = "SMSSet Password:"
        '
        'SMSSetAPI3Label
        '
        SMSSetAPI3Label.AutoSize = True
        SMSSetAPI3Label.Location = New System.Drawing.Point(41, 152)
        SMSSetAPI3Label.Name = "SMSSetAPI3Label"
        SMSSetAPI3Label.Size = New System.Drawing.Size(75, 13)
        SMSSetAPI3Label.TabIndex = 10
        SMSSetAPI3Label.Text = "SMSSet API3:"
        '
        'SMSSetAPI4Label
        '
        SMSSetAPI4Label.AutoSize = True
        SMSSetAPI4Label.Location = New System.Drawing.Point(41, 178)
        SMSSetAPI4Label.Name = "SMSSetAPI4Label"
        SMSSetAPI4Label.Size = New System.Drawing.Size(75, 13)
        SMSSetAPI4Label.TabIndex = 12
        SMSSetAPI4Label.Text = "SMSSet API4:"
        '
        'SMSSetAPI5Label
        '
        SMSSetAPI5Label.AutoSize = True
        SMSSetAPI5Label.Location = New System.Drawing.Point(41, 204)
        SMSSetAPI5Label.Name = "SMSSetAPI5Label"
        SMSSetAPI5Label.Size = New System.Drawing.Size(75, 13)
        SMSSetAPI5Label.TabIndex = 14
        SMSSetAPI5Label.Text = "SMSSet API5:"
        '
        'SMSSetWebsiteLabel
        '
        SMSSetWebsiteLabel.AutoSize = True
        SMSSetWebsiteLabel.Location = New System.Drawing.Point(25, 22)
        SMSSetWebsiteLabel.Name = "SMSSetWebsiteLabel"
        SMSSetWebsiteLabel.Size = New System.Drawing.Size(91, 13)
        SMSSetWebsiteLabel.TabIndex = 16
        SMSSetWebsiteLabel.Text = "SMSSet Website:"
        '
        'SMSSettCountryCodeLabel
        '
        SMSSettCountryCodeLabel.AutoSize = True
        SMSSettCountryCodeLabel.Location = New System.Drawing.Point(-3, 244)
        SMSSettCountryCodeLabel.Name = "SMSSettCountryCodeLabel"
        SMSSettCountryCodeLabel.Size = New System.Drawing.Size(119, 13)
        SMSSettCountryCodeLabel.TabIndex = 17
        SMSSettCountryCodeLabel.Text = "SMSSett Country Code:"
        '
        'SMSSettCountryCodeLabel1
        '
        SMSSettCountryCodeLabel1.AutoSize = True
        SMSSettCountryCodeLabel1.Location = New System.Drawing.Point(1054, 447)
        SMSSettCountryCodeLabel1.Name = "SMSSettCountryCodeLabel1"
        SMSSettCountryCodeLabel1.Size = New System.Drawing.Size(119, 13)
        SMSSettCountryCodeLabel1.TabIndex = 0
        SMSSettCountryCodeLabel1.Text = "SMSSett Country Code:"
        '
        'SMSSenderLabel
        '
        SMSSenderLabel.AutoSize = True
        SMSSenderLabel.Location = New System.Drawing.Point(49, 279)
        SMSSenderLabel.Name = "SMSSenderLabel"
        SMSSenderLabel.Size = New System.Drawing.Size(67, 13)
        SMSSenderLabel.TabIndex = 18
        SMSSenderLabel.Text = "SMSSender:"
        '
        'SMSSenderCodeLabel
        '
        SMSSenderCodeLabel.AutoSize = True
        SMSSenderCodeLabel.Location = New System.Drawing.Point(21, 311)
        SMSSenderCodeLabel.Name = "SMSSenderCodeLabel"
        SMSSenderCodeLabel.Size = New System.Drawing.Size(95, 13)
        SMSSenderCodeLabel.TabIndex = 20
        SMSSenderCodeLabel.Text = "SMSSender Code:"
        '
        'SMSTemplateLabel
        '
        SMSTemplateLabel.AutoSize = True
        SMSTemplateLabel.Location = New System.Drawing.Point(880, 87)
        SMSTemplateLabel.Name = "SMSTemplateLabel"
        SMSTemplateLabel.Size = New System.Drawing.Size(77, 13)
        SMSTemplateLabel.TabIndex = 453
        SMSTemplateLabel.Text = "SMSTemplate:"
        '
        'SMSSettingsTBLBindingNavigator
        '
        Me.SMSSettingsTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SMSSettingsTBLBindingNavigator.BindingSource = Me.SMSSettingsTBLBindingSource
        Me.SMSSettingsTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SMSSettingsTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SMSSettingsTBLBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.SMSSettingsTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SMSSettingsTBLBindingNavigatorSaveItem})
        Me.SMSSettingsTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SMSSettingsTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SMSSettingsTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SMSSettingsTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SMSSettingsTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SMSSettingsTBLBindingNavigator.Name = "SMSSettingsTBLBindingNavigator"
        Me.SMSSettingsTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SMSSettingsTBLBindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.SMSSettingsTBLBindingNavigator.TabIndex = 1
        Me.SMSSettingsTBLBindingNavigator.Text = "BindingNavigator1"
        Me.SMSSettingsTBLBindingNavigator.Visible = False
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
        'SMSSettingsTBLBindingSource
        '
        Me.SMSSettingsTBLBindingSource.DataMember = "SMSSettingsTBL"
        Me.SMSSettingsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'SMSSettingsTBLBindingNavigatorSaveItem
        '
        Me.SMSSettingsTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SMSSettingsTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("SMSSettingsTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SMSSettingsTBLBindingNavigatorSaveItem.Name = "SMSSettingsTBLBindingNavigatorSaveItem"
        Me.SMSSettingsTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(24, 22)
        Me.SMSSettingsTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'SMSSetAPI1TextBox
        '
        Me.SMSSetAPI1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSSettingsTBLBindingSource, "SMSSetAPI1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SMSSetAPI1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SMSSetAPI1TextBox.Location = New System.Drawing.Point(122, 45)
        Me.SMSSetAPI1TextBox.Name = "SMSSetAPI1TextBox"
        Me.SMSSetAPI1TextBox.Size = New System.Drawing.Size(206, 22)
        Me.SMSSetAPI1TextBox.TabIndex = 3
        '
        'SMSSetUserNameTextBox
        '
        Me.SMSSetUserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSSettingsTBLBindingSource, "SMSSetUserName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SMSSetUserNameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SMSSetUserNameTextBox.Location = New System.Drawing.Point(122, 71)
        Me.SMSSetUserNameTextBox.Name = "SMSSetUserNameTextBox"
        Me.SMSSetUserNameTextBox.Size = New System.Drawing.Size(206, 22)
        Me.SMSSetUserNameTextBox.TabIndex = 5
        '
        'SMSSetAPI2TextBox
        '
        Me.SMSSetAPI2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSSettingsTBLBindingSource, "SMSSetAPI2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SMSSetAPI2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SMSSetAPI2TextBox.Location = New System.Drawing.Point(122, 97)
        Me.SMSSetAPI2TextBox.Name = "SMSSetAPI2TextBox"
        Me.SMSSetAPI2TextBox.Size = New System.Drawing.Size(206, 22)
        Me.SMSSetAPI2TextBox.TabIndex = 7
        '
        'SMSSetPasswordTextBox
        '
        Me.SMSSetPasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSSettingsTBLBindingSource, "SMSSetPassword", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SMSSetPasswordTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SMSSetPasswordTextBox.Location = New System.Drawing.Point(122, 123)
        Me.SMSSetPasswordTextBox.Name = "SMSSetPasswordTextBox"
        Me.SMSSetPasswordTextBox.Size = New System.Drawing.Size(206, 22)
        Me.SMSSetPasswordTextBox.TabIndex = 9
        '
        'SMSSetAPI3TextBox
        '
        Me.SMSSetAPI3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSSettingsTBLBindingSource, "SMSSetAPI3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SMSSetAPI3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SMSSetAPI3TextBox.Location = New System.Drawing.Point(122, 149)
        Me.SMSSetAPI3TextBox.Name = "SMSSetAPI3TextBox"
        Me.SMSSetAPI3TextBox.Size = New System.Drawing.Size(206, 22)
        Me.SMSSetAPI3TextBox.TabIndex = 11
        '
        'SMSSetAPI4TextBox
        '
        Me.SMSSetAPI4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSSettingsTBLBindingSource, "SMSSetAPI4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SMSSetAPI4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SMSSetAPI4TextBox.Location = New System.Drawing.Point(122, 175)
        Me.SMSSetAPI4TextBox.Name = "SMSSetAPI4TextBox"
        Me.SMSSetAPI4TextBox.Size = New System.Drawing.Size(206, 22)
        Me.SMSSetAPI4TextBox.TabIndex = 13
        '
        'SMSSetAPI5TextBox
        '
        Me.SMSSetAPI5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSSettingsTBLBindingSource, "SMSSetAPI5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SMSSetAPI5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SMSSetAPI5TextBox.Location = New System.Drawing.Point(122, 201)
        Me.SMSSetAPI5TextBox.Name = "SMSSetAPI5TextBox"
        Me.SMSSetAPI5TextBox.Size = New System.Drawing.Size(206, 22)
        Me.SMSSetAPI5TextBox.TabIndex = 15
        '
        'SMSSetWebsiteTextBox
        '
        Me.SMSSetWebsiteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSSettingsTBLBindingSource, "SMSSetWebsite", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SMSSetWebsiteTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SMSSetWebsiteTextBox.Location = New System.Drawing.Point(122, 19)
        Me.SMSSetWebsiteTextBox.Name = "SMSSetWebsiteTextBox"
        Me.SMSSetWebsiteTextBox.Size = New System.Drawing.Size(206, 22)
        Me.SMSSetWebsiteTextBox.TabIndex = 17
        '
        'SettingsBtn
        '
        Me.SettingsBtn.BackColor = System.Drawing.Color.Teal
        Me.SettingsBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SettingsBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SettingsBtn.FlatAppearance.BorderSize = 0
        Me.SettingsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SettingsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SettingsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.SettingsBtn.ForeColor = System.Drawing.Color.White
        Me.SettingsBtn.Image = CType(resources.GetObject("SettingsBtn.Image"), System.Drawing.Image)
        Me.SettingsBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SettingsBtn.Location = New System.Drawing.Point(1, 181)
        Me.SettingsBtn.Name = "SettingsBtn"
        Me.SettingsBtn.Size = New System.Drawing.Size(69, 60)
        Me.SettingsBtn.TabIndex = 395
        Me.SettingsBtn.Text = "Settings"
        Me.SettingsBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SettingsBtn.UseVisualStyleBackColor = False
        '
        'SMSBtn
        '
        Me.SMSBtn.BackColor = System.Drawing.Color.Teal
        Me.SMSBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SMSBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SMSBtn.FlatAppearance.BorderSize = 0
        Me.SMSBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SMSBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SMSBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SMSBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.SMSBtn.ForeColor = System.Drawing.Color.White
        Me.SMSBtn.Image = CType(resources.GetObject("SMSBtn.Image"), System.Drawing.Image)
        Me.SMSBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SMSBtn.Location = New System.Drawing.Point(1, 1)
        Me.SMSBtn.Name = "SMSBtn"
        Me.SMSBtn.Size = New System.Drawing.Size(69, 60)
        Me.SMSBtn.TabIndex = 394
        Me.SMSBtn.Text = "Single SMS"
        Me.SMSBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SMSBtn.UseVisualStyleBackColor = False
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
        Me.Panel2.Size = New System.Drawing.Size(828, 45)
        Me.Panel2.TabIndex = 396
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
        Me.TittleHead.Size = New System.Drawing.Size(55, 24)
        Me.TittleHead.TabIndex = 45
        Me.TittleHead.Text = "SMS"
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
        Me.Button4.Location = New System.Drawing.Point(724, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 45)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1222, 404)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(310, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(828, 555)
        Me.ShapeContainer1.TabIndex = 397
        Me.ShapeContainer1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(SMSSenderCodeLabel)
        Me.GroupBox1.Controls.Add(Me.SMSSenderCodeTextBox)
        Me.GroupBox1.Controls.Add(SMSSenderLabel)
        Me.GroupBox1.Controls.Add(Me.SMSSenderTextBox)
        Me.GroupBox1.Controls.Add(SMSSettCountryCodeLabel)
        Me.GroupBox1.Controls.Add(Me.SMSSettCountryCodeTextBox)
        Me.GroupBox1.Controls.Add(SMSSetWebsiteLabel)
        Me.GroupBox1.Controls.Add(Me.SMSSetWebsiteTextBox)
        Me.GroupBox1.Controls.Add(SMSSetAPI5Label)
        Me.GroupBox1.Controls.Add(Me.SMSSetAPI5TextBox)
        Me.GroupBox1.Controls.Add(SMSSetAPI4Label)
        Me.GroupBox1.Controls.Add(Me.SMSSetAPI4TextBox)
        Me.GroupBox1.Controls.Add(SMSSetAPI3Label)
        Me.GroupBox1.Controls.Add(Me.SMSSetAPI3TextBox)
        Me.GroupBox1.Controls.Add(SMSSetPasswordLabel)
        Me.GroupBox1.Controls.Add(Me.SMSSetPasswordTextBox)
        Me.GroupBox1.Controls.Add(SMSSetAPI2Label)
        Me.GroupBox1.Controls.Add(Me.SMSSetAPI2TextBox)
        Me.GroupBox1.Controls.Add(SMSSetUserNameLabel)
        Me.GroupBox1.Controls.Add(Me.SMSSetUserNameTextBox)
        Me.GroupBox1.Controls.Add(SMSSetAPI1Label)
        Me.GroupBox1.Controls.Add(Me.SMSSetAPI1TextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(1104, 107)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(124, 19)
        Me.GroupBox1.TabIndex = 398
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'SMSSenderCodeTextBox
        '
        Me.SMSSenderCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSSettingsTBLBindingSource, "SMSSenderCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SMSSenderCodeTextBox.Location = New System.Drawing.Point(122, 308)
        Me.SMSSenderCodeTextBox.Name = "SMSSenderCodeTextBox"
        Me.SMSSenderCodeTextBox.Size = New System.Drawing.Size(206, 20)
        Me.SMSSenderCodeTextBox.TabIndex = 21
        '
        'SMSSenderTextBox
        '
        Me.SMSSenderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSSettingsTBLBindingSource, "SMSSender", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SMSSenderTextBox.Location = New System.Drawing.Point(122, 276)
        Me.SMSSenderTextBox.Name = "SMSSenderTextBox"
        Me.SMSSenderTextBox.Size = New System.Drawing.Size(206, 20)
        Me.SMSSenderTextBox.TabIndex = 19
        '
        'SMSSettCountryCodeTextBox
        '
        Me.SMSSettCountryCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSSettingsTBLBindingSource, "SMSSettCountryCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SMSSettCountryCodeTextBox.Location = New System.Drawing.Point(122, 241)
        Me.SMSSettCountryCodeTextBox.Name = "SMSSettCountryCodeTextBox"
        Me.SMSSettCountryCodeTextBox.Size = New System.Drawing.Size(206, 20)
        Me.SMSSettCountryCodeTextBox.TabIndex = 18
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.OutBoxBtn)
        Me.Panel1.Controls.Add(Me.BulkSmsBtn)
        Me.Panel1.Controls.Add(Me.SettingsBtn)
        Me.Panel1.Controls.Add(Me.SMSBtn)
        Me.Panel1.Location = New System.Drawing.Point(-1, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(70, 534)
        Me.Panel1.TabIndex = 399
        '
        'OutBoxBtn
        '
        Me.OutBoxBtn.BackColor = System.Drawing.Color.Teal
        Me.OutBoxBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutBoxBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.OutBoxBtn.FlatAppearance.BorderSize = 0
        Me.OutBoxBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.OutBoxBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OutBoxBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OutBoxBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.OutBoxBtn.ForeColor = System.Drawing.Color.White
        Me.OutBoxBtn.Image = CType(resources.GetObject("OutBoxBtn.Image"), System.Drawing.Image)
        Me.OutBoxBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OutBoxBtn.Location = New System.Drawing.Point(1, 121)
        Me.OutBoxBtn.Name = "OutBoxBtn"
        Me.OutBoxBtn.Size = New System.Drawing.Size(69, 60)
        Me.OutBoxBtn.TabIndex = 397
        Me.OutBoxBtn.Text = "Out Box"
        Me.OutBoxBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.OutBoxBtn.UseVisualStyleBackColor = False
        '
        'BulkSmsBtn
        '
        Me.BulkSmsBtn.BackColor = System.Drawing.Color.Teal
        Me.BulkSmsBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BulkSmsBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BulkSmsBtn.FlatAppearance.BorderSize = 0
        Me.BulkSmsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.BulkSmsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.BulkSmsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BulkSmsBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.BulkSmsBtn.ForeColor = System.Drawing.Color.White
        Me.BulkSmsBtn.Image = CType(resources.GetObject("BulkSmsBtn.Image"), System.Drawing.Image)
        Me.BulkSmsBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BulkSmsBtn.Location = New System.Drawing.Point(1, 61)
        Me.BulkSmsBtn.Name = "BulkSmsBtn"
        Me.BulkSmsBtn.Size = New System.Drawing.Size(69, 60)
        Me.BulkSmsBtn.TabIndex = 396
        Me.BulkSmsBtn.Text = "Bulk SMS"
        Me.BulkSmsBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BulkSmsBtn.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(73, 22)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(323, 527)
        Me.TabControl1.TabIndex = 400
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.LoadNumberBtn)
        Me.TabPage1.Controls.Add(Me.SendSingleBtn)
        Me.TabPage1.Controls.Add(Me.MobnoTxt)
        Me.TabPage1.Controls.Add(Me.SMSSettCountryCodeTextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(315, 498)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LoadNumberBtn
        '
        Me.LoadNumberBtn.BackColor = System.Drawing.Color.Teal
        Me.LoadNumberBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LoadNumberBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.LoadNumberBtn.FlatAppearance.BorderSize = 0
        Me.LoadNumberBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.LoadNumberBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.LoadNumberBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadNumberBtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadNumberBtn.ForeColor = System.Drawing.Color.White
        Me.LoadNumberBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LoadNumberBtn.Location = New System.Drawing.Point(243, 211)
        Me.LoadNumberBtn.Name = "LoadNumberBtn"
        Me.LoadNumberBtn.Size = New System.Drawing.Size(60, 22)
        Me.LoadNumberBtn.TabIndex = 404
        Me.LoadNumberBtn.Text = "Load"
        Me.LoadNumberBtn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LoadNumberBtn.UseVisualStyleBackColor = False
        '
        'SendSingleBtn
        '
        Me.SendSingleBtn.BackColor = System.Drawing.Color.Teal
        Me.SendSingleBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SendSingleBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SendSingleBtn.FlatAppearance.BorderSize = 0
        Me.SendSingleBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SendSingleBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SendSingleBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SendSingleBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendSingleBtn.ForeColor = System.Drawing.Color.White
        Me.SendSingleBtn.Image = CType(resources.GetObject("SendSingleBtn.Image"), System.Drawing.Image)
        Me.SendSingleBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SendSingleBtn.Location = New System.Drawing.Point(79, 252)
        Me.SendSingleBtn.Name = "SendSingleBtn"
        Me.SendSingleBtn.Size = New System.Drawing.Size(150, 31)
        Me.SendSingleBtn.TabIndex = 403
        Me.SendSingleBtn.Text = "         Send SMS"
        Me.SendSingleBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SendSingleBtn.UseVisualStyleBackColor = False
        '
        'MobnoTxt
        '
        Me.MobnoTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MobnoTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobnoTxt.Location = New System.Drawing.Point(64, 211)
        Me.MobnoTxt.Name = "MobnoTxt"
        Me.MobnoTxt.Size = New System.Drawing.Size(180, 22)
        Me.MobnoTxt.TabIndex = 395
        '
        'SMSSettCountryCodeTextBox1
        '
        Me.SMSSettCountryCodeTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SMSSettCountryCodeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSSettingsTBLBindingSource, "SMSSettCountryCode", True))
        Me.SMSSettCountryCodeTextBox1.Enabled = False
        Me.SMSSettCountryCodeTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SMSSettCountryCodeTextBox1.Location = New System.Drawing.Point(10, 211)
        Me.SMSSettCountryCodeTextBox1.Name = "SMSSettCountryCodeTextBox1"
        Me.SMSSettCountryCodeTextBox1.Size = New System.Drawing.Size(55, 22)
        Me.SMSSettCountryCodeTextBox1.TabIndex = 402
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CenterTxt)
        Me.TabPage2.Controls.Add(Me.Button11)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.CountryCode)
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.PasswordTxt)
        Me.TabPage2.Controls.Add(Me.UserTxt)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.SaveBtn)
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(315, 498)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CenterTxt
        '
        Me.CenterTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CenterTxt.Location = New System.Drawing.Point(105, 216)
        Me.CenterTxt.Name = "CenterTxt"
        Me.CenterTxt.Size = New System.Drawing.Size(195, 22)
        Me.CenterTxt.TabIndex = 404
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
        Me.Button11.Location = New System.Drawing.Point(13, 216)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(92, 22)
        Me.Button11.TabIndex = 403
        Me.Button11.Text = "Center"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(13, 308)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 29)
        Me.Button8.TabIndex = 402
        Me.Button8.Text = "Buy Credit"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'CountryCode
        '
        Me.CountryCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CountryCode.Location = New System.Drawing.Point(105, 187)
        Me.CountryCode.Name = "CountryCode"
        Me.CountryCode.Size = New System.Drawing.Size(195, 22)
        Me.CountryCode.TabIndex = 401
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(13, 187)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(92, 22)
        Me.Button9.TabIndex = 400
        Me.Button9.Text = "Country Code"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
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
        Me.Button2.Location = New System.Drawing.Point(13, 276)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 22)
        Me.Button2.TabIndex = 399
        Me.Button2.Text = "Password"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PasswordTxt
        '
        Me.PasswordTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PasswordTxt.Location = New System.Drawing.Point(105, 276)
        Me.PasswordTxt.Name = "PasswordTxt"
        Me.PasswordTxt.Size = New System.Drawing.Size(195, 22)
        Me.PasswordTxt.TabIndex = 398
        '
        'UserTxt
        '
        Me.UserTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.UserTxt.Location = New System.Drawing.Point(105, 246)
        Me.UserTxt.Name = "UserTxt"
        Me.UserTxt.Size = New System.Drawing.Size(195, 22)
        Me.UserTxt.TabIndex = 397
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
        Me.Button7.Location = New System.Drawing.Point(13, 156)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(92, 24)
        Me.Button7.TabIndex = 396
        Me.Button7.Text = "SMS Provider"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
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
        Me.Button1.Location = New System.Drawing.Point(13, 246)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 22)
        Me.Button1.TabIndex = 395
        Me.Button1.Text = "User Name"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveBtn.FlatAppearance.BorderSize = 0
        Me.SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveBtn.Location = New System.Drawing.Point(114, 308)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(186, 29)
        Me.SaveBtn.TabIndex = 394
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Bahrain SMS", "BH-SMS", "BHASHSMS"})
        Me.ComboBox1.Location = New System.Drawing.Point(105, 156)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(195, 24)
        Me.ComboBox1.TabIndex = 393
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TextBox1)
        Me.TabPage3.Controls.Add(Me.Button10)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Controls.Add(Me.PlayBtn)
        Me.TabPage3.Controls.Add(Me.LineCountLBL)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.TotalCountLBL)
        Me.TabPage3.Controls.Add(Me.LoadBtn)
        Me.TabPage3.Controls.Add(Me.ComboBox2)
        Me.TabPage3.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(315, 498)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "BulkSMS"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(174, 418)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(138, 24)
        Me.TextBox1.TabIndex = 414
        Me.TextBox1.Text = "3000"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(6, 418)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(168, 24)
        Me.Button10.TabIndex = 413
        Me.Button10.Text = "Speed (1000 = 1 Second)"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Enabled = False
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(252, 443)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(59, 48)
        Me.Button6.TabIndex = 412
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'PlayBtn
        '
        Me.PlayBtn.BackColor = System.Drawing.Color.Teal
        Me.PlayBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayBtn.Enabled = False
        Me.PlayBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PlayBtn.FlatAppearance.BorderSize = 0
        Me.PlayBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.PlayBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PlayBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayBtn.ForeColor = System.Drawing.Color.White
        Me.PlayBtn.Image = CType(resources.GetObject("PlayBtn.Image"), System.Drawing.Image)
        Me.PlayBtn.Location = New System.Drawing.Point(192, 443)
        Me.PlayBtn.Name = "PlayBtn"
        Me.PlayBtn.Size = New System.Drawing.Size(59, 48)
        Me.PlayBtn.TabIndex = 411
        Me.PlayBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PlayBtn.UseVisualStyleBackColor = False
        '
        'LineCountLBL
        '
        Me.LineCountLBL.BackColor = System.Drawing.Color.Teal
        Me.LineCountLBL.ForeColor = System.Drawing.Color.White
        Me.LineCountLBL.Location = New System.Drawing.Point(108, 475)
        Me.LineCountLBL.Name = "LineCountLBL"
        Me.LineCountLBL.Size = New System.Drawing.Size(83, 16)
        Me.LineCountLBL.TabIndex = 410
        Me.LineCountLBL.Text = "0"
        Me.LineCountLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Teal
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(82, 475)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 16)
        Me.Label2.TabIndex = 410
        Me.Label2.Text = "Of"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(6, 443)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(185, 31)
        Me.Button3.TabIndex = 404
        Me.Button3.Text = "         Send Bulk SMS"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TotalCountLBL
        '
        Me.TotalCountLBL.BackColor = System.Drawing.Color.Teal
        Me.TotalCountLBL.ForeColor = System.Drawing.Color.White
        Me.TotalCountLBL.Location = New System.Drawing.Point(6, 475)
        Me.TotalCountLBL.Name = "TotalCountLBL"
        Me.TotalCountLBL.Size = New System.Drawing.Size(76, 16)
        Me.TotalCountLBL.TabIndex = 409
        Me.TotalCountLBL.Text = "0"
        Me.TotalCountLBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LoadBtn
        '
        Me.LoadBtn.BackColor = System.Drawing.Color.Teal
        Me.LoadBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LoadBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.LoadBtn.FlatAppearance.BorderSize = 0
        Me.LoadBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.LoadBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.LoadBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadBtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadBtn.ForeColor = System.Drawing.Color.White
        Me.LoadBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LoadBtn.Location = New System.Drawing.Point(243, 8)
        Me.LoadBtn.Name = "LoadBtn"
        Me.LoadBtn.Size = New System.Drawing.Size(66, 24)
        Me.LoadBtn.TabIndex = 396
        Me.LoadBtn.Text = "Load"
        Me.LoadBtn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LoadBtn.UseVisualStyleBackColor = False
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Customers", "Suppliers"})
        Me.ComboBox2.Location = New System.Drawing.Point(9, 8)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(234, 24)
        Me.ComboBox2.TabIndex = 395
        '
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.ColumnHeadersVisible = False
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn5})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(9, 37)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(300, 375)
        Me.LedgerHeadTblDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedMobNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "LedMobNo"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 120
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.SMSStoreTBLDataGridView)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(315, 498)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "OutBox"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'SMSStoreTBLDataGridView
        '
        Me.SMSStoreTBLDataGridView.AllowUserToAddRows = False
        Me.SMSStoreTBLDataGridView.AllowUserToDeleteRows = False
        Me.SMSStoreTBLDataGridView.AutoGenerateColumns = False
        Me.SMSStoreTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.SMSStoreTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SMSStoreTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.SMSStoreTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SMSStoreTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn11})
        Me.SMSStoreTBLDataGridView.DataSource = Me.SMSStoreTBLBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SMSStoreTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.SMSStoreTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SMSStoreTBLDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.SMSStoreTBLDataGridView.Name = "SMSStoreTBLDataGridView"
        Me.SMSStoreTBLDataGridView.ReadOnly = True
        Me.SMSStoreTBLDataGridView.RowHeadersVisible = False
        Me.SMSStoreTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SMSStoreTBLDataGridView.Size = New System.Drawing.Size(309, 492)
        Me.SMSStoreTBLDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SMSStrDate"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn3.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "SMSStrToName"
        Me.DataGridViewTextBoxColumn10.HeaderText = "To"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "SMSStrMobno"
        Me.DataGridViewTextBoxColumn9.HeaderText = "MobNo"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "SMSStrSMSTxt"
        Me.DataGridViewTextBoxColumn11.HeaderText = "SMSStrSMSTxt"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'SMSStoreTBLBindingSource
        '
        Me.SMSStoreTBLBindingSource.DataMember = "SMSStoreTBL"
        Me.SMSStoreTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.LinkLabel2.Location = New System.Drawing.Point(705, 532)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(111, 13)
        Me.LinkLabel2.TabIndex = 454
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Delete SMS Template"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LinkLabel1.Location = New System.Drawing.Point(678, 108)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(29, 13)
        Me.LinkLabel1.TabIndex = 453
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "New"
        '
        'SMSTempl
        '
        Me.SMSTempl.DataSource = Me.SMSTemplateTBLBindingSource
        Me.SMSTempl.DisplayMember = "SMSTemplateID"
        Me.SMSTempl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SMSTempl.FormattingEnabled = True
        Me.SMSTempl.Location = New System.Drawing.Point(533, 104)
        Me.SMSTempl.Name = "SMSTempl"
        Me.SMSTempl.Size = New System.Drawing.Size(191, 21)
        Me.SMSTempl.TabIndex = 405
        '
        'SMSTemplateTBLBindingSource
        '
        Me.SMSTemplateTBLBindingSource.DataMember = "SMSTemplateTBL"
        Me.SMSTemplateTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'SMStxt
        '
        Me.SMStxt.BackColor = System.Drawing.Color.White
        Me.SMStxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SMStxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.SMStxt.Location = New System.Drawing.Point(533, 172)
        Me.SMStxt.Multiline = True
        Me.SMStxt.Name = "SMStxt"
        Me.SMStxt.Size = New System.Drawing.Size(192, 227)
        Me.SMStxt.TabIndex = 401
        Me.SMStxt.Text = "DordaFen Test SMS"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(533, 130)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(191, 36)
        Me.WebBrowser1.TabIndex = 403
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(397, 44)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(424, 505)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 394
        Me.PictureBox1.TabStop = False
        '
        'ApiLindSentTxt
        '
        Me.ApiLindSentTxt.Location = New System.Drawing.Point(873, 297)
        Me.ApiLindSentTxt.Multiline = True
        Me.ApiLindSentTxt.Name = "ApiLindSentTxt"
        Me.ApiLindSentTxt.Size = New System.Drawing.Size(300, 122)
        Me.ApiLindSentTxt.TabIndex = 402
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(1046, 223)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 404
        '
        'PartyName
        '
        Me.PartyName.Location = New System.Drawing.Point(1046, 269)
        Me.PartyName.Name = "PartyName"
        Me.PartyName.Size = New System.Drawing.Size(200, 20)
        Me.PartyName.TabIndex = 405
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1043, 253)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 406
        Me.Label1.Text = "Party Name"
        '
        'AutoSMSsendTimer
        '
        Me.AutoSMSsendTimer.Interval = 500
        '
        'SMSMobNo
        '
        Me.SMSMobNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SMSMobNo.Enabled = False
        Me.SMSMobNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SMSMobNo.Location = New System.Drawing.Point(581, 405)
        Me.SMSMobNo.Name = "SMSMobNo"
        Me.SMSMobNo.Size = New System.Drawing.Size(144, 14)
        Me.SMSMobNo.TabIndex = 405
        '
        'SMSConCode
        '
        Me.SMSConCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SMSConCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSSettingsTBLBindingSource, "SMSSettCountryCode", True))
        Me.SMSConCode.Enabled = False
        Me.SMSConCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SMSConCode.Location = New System.Drawing.Point(533, 405)
        Me.SMSConCode.Name = "SMSConCode"
        Me.SMSConCode.Size = New System.Drawing.Size(49, 14)
        Me.SMSConCode.TabIndex = 406
        '
        'SMSSettCountryCodeTextBox2
        '
        Me.SMSSettCountryCodeTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSSettingsTBLBindingSource, "SMSSettCountryCode", True))
        Me.SMSSettCountryCodeTextBox2.Location = New System.Drawing.Point(1179, 444)
        Me.SMSSettCountryCodeTextBox2.Name = "SMSSettCountryCodeTextBox2"
        Me.SMSSettCountryCodeTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.SMSSettCountryCodeTextBox2.TabIndex = 1
        '
        'AutoCloseLbl
        '
        Me.AutoCloseLbl.AutoSize = True
        Me.AutoCloseLbl.Location = New System.Drawing.Point(1062, 495)
        Me.AutoCloseLbl.Name = "AutoCloseLbl"
        Me.AutoCloseLbl.Size = New System.Drawing.Size(13, 13)
        Me.AutoCloseLbl.TabIndex = 405
        Me.AutoCloseLbl.Text = "0"
        '
        'SMSSettingsTBLTableAdapter
        '
        Me.SMSSettingsTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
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
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Me.SMSSettingsTBLTableAdapter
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
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'SMSStoreTBLTableAdapter
        '
        Me.SMSStoreTBLTableAdapter.ClearBeforeFill = True
        '
        'SMSTemplateTBLTableAdapter
        '
        Me.SMSTemplateTBLTableAdapter.ClearBeforeFill = True
        '
        'SMSTemplateTextBox
        '
        Me.SMSTemplateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSTemplateTBLBindingSource, "SMSTemplate", True))
        Me.SMSTemplateTextBox.Location = New System.Drawing.Point(963, 84)
        Me.SMSTemplateTextBox.Multiline = True
        Me.SMSTemplateTextBox.Name = "SMSTemplateTextBox"
        Me.SMSTemplateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SMSTemplateTextBox.TabIndex = 454
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'SMSSettingFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(828, 555)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.SMSTempl)
        Me.Controls.Add(SMSTemplateLabel)
        Me.Controls.Add(Me.SMSTemplateTextBox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.AutoCloseLbl)
        Me.Controls.Add(SMSSettCountryCodeLabel1)
        Me.Controls.Add(Me.SMSSettCountryCodeTextBox2)
        Me.Controls.Add(Me.SMSConCode)
        Me.Controls.Add(Me.SMSMobNo)
        Me.Controls.Add(Me.SMStxt)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PartyName)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.ApiLindSentTxt)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.SMSSettingsTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SMSSettingFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SMSSettingFrm"
        CType(Me.SMSSettingsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SMSSettingsTBLBindingNavigator.ResumeLayout(False)
        Me.SMSSettingsTBLBindingNavigator.PerformLayout()
        CType(Me.SMSSettingsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.SMSStoreTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMSStoreTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMSTemplateTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
