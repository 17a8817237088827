Partial Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        con342 = New SqlClient.SqlConnection()
        cmd342 = New SqlClient.SqlCommand()
        con729 = New SqlClient.SqlConnection()
        cmd729 = New SqlClient.SqlCommand()
        con70 = New SqlClient.SqlConnection()
        cmd70 = New SqlClient.SqlCommand()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SoftNameLbl = New System.Windows.Forms.Label()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ConTypeText = New System.Windows.Forms.TextBox()
        Me.DTConText = New System.Windows.Forms.TextBox()
        Me.DBVerLabel1 = New System.Windows.Forms.Label()
        Me.LoginBtn = New System.Windows.Forms.Button()
        Me.RestartBtn = New System.Windows.Forms.Button()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.UpdStatBtn = New System.Windows.Forms.Button()
        Me.LoadDllBtn = New System.Windows.Forms.Button()
        Me.serveronbtn = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.SqlServerDBRadio = New System.Windows.Forms.RadioButton()
        Me.LocalDBRadio = New System.Windows.Forms.RadioButton()
        Me.Cloud1 = New System.Windows.Forms.RadioButton()
        Me.Cloud2 = New System.Windows.Forms.RadioButton()
        Me.Cloud3 = New System.Windows.Forms.RadioButton()
        Me.Cloud4 = New System.Windows.Forms.RadioButton()
        Me.Cloud5 = New System.Windows.Forms.RadioButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbServers = New System.Windows.Forms.ComboBox()
        Me.btnFindServers = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.chkUseWindowsSecurity = New System.Windows.Forms.CheckBox()
        Me.chkBlankPassAllowed = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.groupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmbDatabases = New System.Windows.Forms.ComboBox()
        Me.btnFindDatabases = New System.Windows.Forms.Button()
        Me.btnTestConnection = New System.Windows.Forms.Button()
        Me.btnFinish = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DataPath = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DbNameTxt = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ReconnectCloudBtn = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.SourceTxt = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cloudip = New System.Windows.Forms.Label()
        Me.cloudlogin = New System.Windows.Forms.Label()
        Me.cloudpass = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cloud2ip = New System.Windows.Forms.Label()
        Me.cloud2login = New System.Windows.Forms.Label()
        Me.cloud2pass = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cloud3ip = New System.Windows.Forms.Label()
        Me.cloud3login = New System.Windows.Forms.Label()
        Me.cloud3pass = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cloud4ip = New System.Windows.Forms.Label()
        Me.cloud4login = New System.Windows.Forms.Label()
        Me.cloud4pass = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cloud5ip = New System.Windows.Forms.Label()
        Me.cloud5login = New System.Windows.Forms.Label()
        Me.cloud5pass = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.DBverTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBverTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.DBverTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.DBverTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.DBverTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        Me.groupBox3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBverTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBverTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DBverTBLBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.CloseBtn)
        Me.Panel2.Controls.Add(Me.SoftNameLbl)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Size = New System.Drawing.Size(900, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 10)
        Me.Label3.Text = "Database Connection"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 1
        '
        'SoftNameLbl
        '
        Me.SoftNameLbl.AutoSize = True
        Me.SoftNameLbl.ForeColor = System.Drawing.Color.White
        Me.SoftNameLbl.Location = New System.Drawing.Point(300, 14)
        Me.SoftNameLbl.Text = "DordaFen ERP"
        Me.SoftNameLbl.Name = "SoftNameLbl"
        Me.SoftNameLbl.TabIndex = 2
        '
        'CloseBtn
        '
        Me.CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBtn.ForeColor = System.Drawing.Color.White
        Me.CloseBtn.Location = New System.Drawing.Point(856, 4)
        Me.CloseBtn.Size = New System.Drawing.Size(40, 32)
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.TabIndex = 3
        Me.CloseBtn.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(20, 56)
        Me.PictureBox1.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(160, 60)
        Me.Label4.Text = "Company :"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 5
        '
        'ConTypeText
        '
        Me.ConTypeText.Enabled = False
        Me.ConTypeText.Location = New System.Drawing.Point(160, 84)
        Me.ConTypeText.Size = New System.Drawing.Size(200, 20)
        Me.ConTypeText.Name = "ConTypeText"
        Me.ConTypeText.TabIndex = 6
        '
        'DTConText
        '
        Me.DTConText.Visible = False
        Me.DTConText.Location = New System.Drawing.Point(160, 108)
        Me.DTConText.Size = New System.Drawing.Size(200, 20)
        Me.DTConText.Name = "DTConText"
        Me.DTConText.TabIndex = 7
        '
        'DBVerLabel1
        '
        Me.DBVerLabel1.AutoSize = True
        Me.DBVerLabel1.Location = New System.Drawing.Point(160, 132)
        Me.DBVerLabel1.Text = "0"
        Me.DBVerLabel1.Name = "DBVerLabel1"
        Me.DBVerLabel1.TabIndex = 8
        Me.DBVerLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DBverTBLBindingSource, "DBVer", True))
        '
        'LoginBtn
        '
        Me.LoginBtn.Location = New System.Drawing.Point(660, 60)
        Me.LoginBtn.Size = New System.Drawing.Size(110, 32)
        Me.LoginBtn.Text = "Login"
        Me.LoginBtn.Name = "LoginBtn"
        Me.LoginBtn.TabIndex = 9
        Me.LoginBtn.UseVisualStyleBackColor = True
        '
        'RestartBtn
        '
        Me.RestartBtn.Location = New System.Drawing.Point(780, 60)
        Me.RestartBtn.Size = New System.Drawing.Size(110, 32)
        Me.RestartBtn.Text = "Restart"
        Me.RestartBtn.Name = "RestartBtn"
        Me.RestartBtn.TabIndex = 10
        Me.RestartBtn.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(660, 104)
        Me.LinkLabel2.Text = "Connection Settings"
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabIndex = 11
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(660, 124)
        Me.LinkLabel3.Text = "Update Database"
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.TabIndex = 12
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(660, 144)
        Me.LinkLabel1.Text = "Change Connection"
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabIndex = 13
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(780, 104)
        Me.LinkLabel5.Text = "New Company"
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.TabIndex = 14
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Location = New System.Drawing.Point(780, 124)
        Me.LinkLabel6.Text = "LinkLabel6"
        Me.LinkLabel6.Visible = False
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.TabIndex = 15
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Location = New System.Drawing.Point(780, 144)
        Me.LinkLabel7.Text = "LinkLabel7"
        Me.LinkLabel7.Visible = False
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.TabIndex = 16
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Location = New System.Drawing.Point(780, 164)
        Me.LinkLabel8.Text = "LinkLabel8"
        Me.LinkLabel8.Visible = False
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.TabIndex = 17
        '
        'UpdStatBtn
        '
        Me.UpdStatBtn.Visible = False
        Me.UpdStatBtn.Location = New System.Drawing.Point(380, 60)
        Me.UpdStatBtn.Size = New System.Drawing.Size(75, 23)
        Me.UpdStatBtn.Text = "UpdStat"
        Me.UpdStatBtn.Name = "UpdStatBtn"
        Me.UpdStatBtn.TabIndex = 18
        Me.UpdStatBtn.UseVisualStyleBackColor = True
        '
        'LoadDllBtn
        '
        Me.LoadDllBtn.Visible = False
        Me.LoadDllBtn.Location = New System.Drawing.Point(380, 88)
        Me.LoadDllBtn.Size = New System.Drawing.Size(75, 23)
        Me.LoadDllBtn.Text = "Load"
        Me.LoadDllBtn.Name = "LoadDllBtn"
        Me.LoadDllBtn.TabIndex = 19
        Me.LoadDllBtn.UseVisualStyleBackColor = True
        '
        'serveronbtn
        '
        Me.serveronbtn.Visible = False
        Me.serveronbtn.Location = New System.Drawing.Point(380, 116)
        Me.serveronbtn.Size = New System.Drawing.Size(75, 23)
        Me.serveronbtn.Text = "Server"
        Me.serveronbtn.Name = "serveronbtn"
        Me.serveronbtn.TabIndex = 20
        Me.serveronbtn.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Visible = False
        Me.Button1.Location = New System.Drawing.Point(460, 60)
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.Text = "Button1"
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 21
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Visible = False
        Me.PictureBox2.Location = New System.Drawing.Point(460, 88)
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabIndex = 22
        '
        'TextBox1
        '
        Me.TextBox1.Visible = False
        Me.TextBox1.Location = New System.Drawing.Point(460, 116)
        Me.TextBox1.Size = New System.Drawing.Size(75, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TabIndex = 23
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.PictureBox3)
        Me.Panel4.Controls.Add(Me.TextBox2)
        Me.Panel4.Controls.Add(Me.RadioButton2)
        Me.Panel4.Controls.Add(Me.RadioButton1)
        Me.Panel4.Visible = False
        Me.Panel4.Location = New System.Drawing.Point(540, 60)
        Me.Panel4.Size = New System.Drawing.Size(100, 100)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.TabIndex = 24
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton1.Size = New System.Drawing.Size(90, 20)
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 25
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(4, 28)
        Me.RadioButton2.Size = New System.Drawing.Size(90, 20)
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 26
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(4, 52)
        Me.TextBox2.Size = New System.Drawing.Size(90, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.TabIndex = 27
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(4, 76)
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabIndex = 28
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel5)
        Me.GroupBox4.Controls.Add(Me.Panel3)
        Me.GroupBox4.Controls.Add(Me.Panel1)
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Controls.Add(Me.Cloud5)
        Me.GroupBox4.Controls.Add(Me.Cloud4)
        Me.GroupBox4.Controls.Add(Me.Cloud3)
        Me.GroupBox4.Controls.Add(Me.Cloud2)
        Me.GroupBox4.Controls.Add(Me.Cloud1)
        Me.GroupBox4.Controls.Add(Me.LocalDBRadio)
        Me.GroupBox4.Controls.Add(Me.SqlServerDBRadio)
        Me.GroupBox4.Visible = False
        Me.GroupBox4.Location = New System.Drawing.Point(12, 190)
        Me.GroupBox4.Size = New System.Drawing.Size(869, 445)
        Me.GroupBox4.Text = "Connection Settings"
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabIndex = 29
        '
        'SqlServerDBRadio
        '
        Me.SqlServerDBRadio.AutoSize = True
        Me.SqlServerDBRadio.Location = New System.Drawing.Point(16, 22)
        Me.SqlServerDBRadio.Text = "SQL Server"
        Me.SqlServerDBRadio.Name = "SqlServerDBRadio"
        Me.SqlServerDBRadio.TabIndex = 30
        '
        'LocalDBRadio
        '
        Me.LocalDBRadio.AutoSize = True
        Me.LocalDBRadio.Location = New System.Drawing.Point(130, 22)
        Me.LocalDBRadio.Text = "Local DB"
        Me.LocalDBRadio.Name = "LocalDBRadio"
        Me.LocalDBRadio.TabIndex = 31
        '
        'Cloud1
        '
        Me.Cloud1.AutoSize = True
        Me.Cloud1.Location = New System.Drawing.Point(240, 22)
        Me.Cloud1.Text = "DordaFen Cloud"
        Me.Cloud1.Name = "Cloud1"
        Me.Cloud1.TabIndex = 32
        '
        'Cloud2
        '
        Me.Cloud2.AutoSize = True
        Me.Cloud2.Location = New System.Drawing.Point(370, 22)
        Me.Cloud2.Text = "DordaFen Cloud 2"
        Me.Cloud2.Name = "Cloud2"
        Me.Cloud2.TabIndex = 33
        '
        'Cloud3
        '
        Me.Cloud3.AutoSize = True
        Me.Cloud3.Location = New System.Drawing.Point(500, 22)
        Me.Cloud3.Text = "DordaFen Cloud 3"
        Me.Cloud3.Name = "Cloud3"
        Me.Cloud3.TabIndex = 34
        '
        'Cloud4
        '
        Me.Cloud4.AutoSize = True
        Me.Cloud4.Location = New System.Drawing.Point(630, 22)
        Me.Cloud4.Text = "DordaFen Cloud 4"
        Me.Cloud4.Name = "Cloud4"
        Me.Cloud4.TabIndex = 35
        '
        'Cloud5
        '
        Me.Cloud5.AutoSize = True
        Me.Cloud5.Location = New System.Drawing.Point(16, 46)
        Me.Cloud5.Text = "DordaFen Cloud Connect"
        Me.Cloud5.Name = "Cloud5"
        Me.Cloud5.TabIndex = 36
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(760, 410)
        Me.Button2.Size = New System.Drawing.Size(100, 28)
        Me.Button2.Text = "Close"
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 37
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.groupBox3)
        Me.Panel1.Controls.Add(Me.groupBox2)
        Me.Panel1.Location = New System.Drawing.Point(8, 72)
        Me.Panel1.Size = New System.Drawing.Size(852, 330)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 38
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.Button4)
        Me.groupBox2.Controls.Add(Me.chkBlankPassAllowed)
        Me.groupBox2.Controls.Add(Me.chkUseWindowsSecurity)
        Me.groupBox2.Controls.Add(Me.CheckBox1)
        Me.groupBox2.Controls.Add(Me.txtPassword)
        Me.groupBox2.Controls.Add(Me.Label2)
        Me.groupBox2.Controls.Add(Me.txtUserName)
        Me.groupBox2.Controls.Add(Me.Label1)
        Me.groupBox2.Controls.Add(Me.btnFindServers)
        Me.groupBox2.Controls.Add(Me.cmbServers)
        Me.groupBox2.Controls.Add(Me.Label5)
        Me.groupBox2.Location = New System.Drawing.Point(4, 4)
        Me.groupBox2.Size = New System.Drawing.Size(410, 190)
        Me.groupBox2.Text = "Server"
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.TabIndex = 39
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 26)
        Me.Label5.Text = "Server Name"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 40
        '
        'cmbServers
        '
        Me.cmbServers.FormattingEnabled = True
        Me.cmbServers.Location = New System.Drawing.Point(100, 22)
        Me.cmbServers.Size = New System.Drawing.Size(200, 21)
        Me.cmbServers.Name = "cmbServers"
        Me.cmbServers.TabIndex = 41
        '
        'btnFindServers
        '
        Me.btnFindServers.Location = New System.Drawing.Point(306, 21)
        Me.btnFindServers.Size = New System.Drawing.Size(96, 23)
        Me.btnFindServers.Text = "Find Servers"
        Me.btnFindServers.Name = "btnFindServers"
        Me.btnFindServers.TabIndex = 42
        Me.btnFindServers.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 60)
        Me.Label1.Text = "User Name"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 43
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(100, 56)
        Me.txtUserName.Size = New System.Drawing.Size(200, 20)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.TabIndex = 44
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 92)
        Me.Label2.Text = "Password"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 45
        '
        'txtPassword
        '
        Me.txtPassword.UseSystemPasswordChar = True
        Me.txtPassword.Location = New System.Drawing.Point(100, 88)
        Me.txtPassword.Size = New System.Drawing.Size(200, 20)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.TabIndex = 46
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(306, 90)
        Me.CheckBox1.Text = "Show"
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 47
        '
        'chkUseWindowsSecurity
        '
        Me.chkUseWindowsSecurity.AutoSize = True
        Me.chkUseWindowsSecurity.Location = New System.Drawing.Point(100, 120)
        Me.chkUseWindowsSecurity.Text = "Use Windows Security"
        Me.chkUseWindowsSecurity.Name = "chkUseWindowsSecurity"
        Me.chkUseWindowsSecurity.TabIndex = 48
        '
        'chkBlankPassAllowed
        '
        Me.chkBlankPassAllowed.AutoSize = True
        Me.chkBlankPassAllowed.Location = New System.Drawing.Point(100, 146)
        Me.chkBlankPassAllowed.Text = "Blank Password Allowed"
        Me.chkBlankPassAllowed.Name = "chkBlankPassAllowed"
        Me.chkBlankPassAllowed.TabIndex = 49
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(306, 156)
        Me.Button4.Size = New System.Drawing.Size(96, 26)
        Me.Button4.Text = "Next >"
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 50
        Me.Button4.UseVisualStyleBackColor = True
        '
        'groupBox3
        '
        Me.groupBox3.Controls.Add(Me.btnFinish)
        Me.groupBox3.Controls.Add(Me.btnTestConnection)
        Me.groupBox3.Controls.Add(Me.btnFindDatabases)
        Me.groupBox3.Controls.Add(Me.cmbDatabases)
        Me.groupBox3.Location = New System.Drawing.Point(420, 4)
        Me.groupBox3.Size = New System.Drawing.Size(420, 190)
        Me.groupBox3.Text = "Database"
        Me.groupBox3.Name = "groupBox3"
        Me.groupBox3.TabIndex = 51
        '
        'cmbDatabases
        '
        Me.cmbDatabases.FormattingEnabled = True
        Me.cmbDatabases.Location = New System.Drawing.Point(10, 22)
        Me.cmbDatabases.Size = New System.Drawing.Size(290, 21)
        Me.cmbDatabases.Name = "cmbDatabases"
        Me.cmbDatabases.TabIndex = 52
        '
        'btnFindDatabases
        '
        Me.btnFindDatabases.Location = New System.Drawing.Point(306, 21)
        Me.btnFindDatabases.Size = New System.Drawing.Size(106, 23)
        Me.btnFindDatabases.Text = "Find Databases"
        Me.btnFindDatabases.Name = "btnFindDatabases"
        Me.btnFindDatabases.TabIndex = 53
        Me.btnFindDatabases.UseVisualStyleBackColor = True
        '
        'btnTestConnection
        '
        Me.btnTestConnection.Location = New System.Drawing.Point(10, 56)
        Me.btnTestConnection.Size = New System.Drawing.Size(140, 26)
        Me.btnTestConnection.Text = "Test Connection"
        Me.btnTestConnection.Name = "btnTestConnection"
        Me.btnTestConnection.TabIndex = 54
        Me.btnTestConnection.UseVisualStyleBackColor = True
        '
        'btnFinish
        '
        Me.btnFinish.Location = New System.Drawing.Point(306, 156)
        Me.btnFinish.Size = New System.Drawing.Size(106, 26)
        Me.btnFinish.Text = "Save"
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.TabIndex = 55
        Me.btnFinish.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button6)
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Controls.Add(Me.DataPath)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Visible = False
        Me.Panel3.Location = New System.Drawing.Point(8, 72)
        Me.Panel3.Size = New System.Drawing.Size(852, 330)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.TabIndex = 56
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 14)
        Me.Label12.Text = "Data Folder"
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 57
        '
        'DataPath
        '
        Me.DataPath.Location = New System.Drawing.Point(100, 10)
        Me.DataPath.Size = New System.Drawing.Size(400, 20)
        Me.DataPath.Name = "DataPath"
        Me.DataPath.TabIndex = 58
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(506, 8)
        Me.Button3.Size = New System.Drawing.Size(90, 24)
        Me.Button3.Text = "Browse"
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 59
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(100, 44)
        Me.Button5.Size = New System.Drawing.Size(120, 28)
        Me.Button5.Text = "New Company"
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 60
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(230, 44)
        Me.Button6.Size = New System.Drawing.Size(120, 28)
        Me.Button6.Text = "Save"
        Me.Button6.Name = "Button6"
        Me.Button6.TabIndex = 61
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.SourceTxt)
        Me.Panel5.Controls.Add(Me.TextBox3)
        Me.Panel5.Controls.Add(Me.PictureBox4)
        Me.Panel5.Controls.Add(Me.Button7)
        Me.Panel5.Controls.Add(Me.ReconnectCloudBtn)
        Me.Panel5.Controls.Add(Me.Button8)
        Me.Panel5.Controls.Add(Me.DbNameTxt)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Visible = False
        Me.Panel5.Location = New System.Drawing.Point(8, 72)
        Me.Panel5.Size = New System.Drawing.Size(852, 330)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.TabIndex = 62
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 14)
        Me.Label13.Text = "Database Name"
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 63
        '
        'DbNameTxt
        '
        Me.DbNameTxt.Location = New System.Drawing.Point(110, 10)
        Me.DbNameTxt.Size = New System.Drawing.Size(260, 20)
        Me.DbNameTxt.Name = "DbNameTxt"
        Me.DbNameTxt.TabIndex = 64
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(380, 8)
        Me.Button8.Size = New System.Drawing.Size(100, 24)
        Me.Button8.Text = "Save"
        Me.Button8.Name = "Button8"
        Me.Button8.TabIndex = 65
        Me.Button8.UseVisualStyleBackColor = True
        '
        'ReconnectCloudBtn
        '
        Me.ReconnectCloudBtn.Location = New System.Drawing.Point(490, 8)
        Me.ReconnectCloudBtn.Size = New System.Drawing.Size(130, 24)
        Me.ReconnectCloudBtn.Text = "Reconnect Cloud"
        Me.ReconnectCloudBtn.Name = "ReconnectCloudBtn"
        Me.ReconnectCloudBtn.TabIndex = 66
        Me.ReconnectCloudBtn.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Visible = False
        Me.Button7.Location = New System.Drawing.Point(630, 8)
        Me.Button7.Size = New System.Drawing.Size(75, 24)
        Me.Button7.Text = "Button7"
        Me.Button7.Name = "Button7"
        Me.Button7.TabIndex = 67
        Me.Button7.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Visible = False
        Me.PictureBox4.Location = New System.Drawing.Point(710, 8)
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabIndex = 68
        '
        'TextBox3
        '
        Me.TextBox3.Visible = False
        Me.TextBox3.Location = New System.Drawing.Point(740, 10)
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.TabIndex = 69
        '
        'SourceTxt
        '
        Me.SourceTxt.AutoSize = True
        Me.SourceTxt.Location = New System.Drawing.Point(110, 40)
        Me.SourceTxt.Text = ""
        Me.SourceTxt.Name = "SourceTxt"
        Me.SourceTxt.TabIndex = 70
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.cloud5pass)
        Me.Panel6.Controls.Add(Me.cloud5login)
        Me.Panel6.Controls.Add(Me.cloud5ip)
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Controls.Add(Me.cloud4pass)
        Me.Panel6.Controls.Add(Me.cloud4login)
        Me.Panel6.Controls.Add(Me.cloud4ip)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.cloud3pass)
        Me.Panel6.Controls.Add(Me.cloud3login)
        Me.Panel6.Controls.Add(Me.cloud3ip)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.cloud2pass)
        Me.Panel6.Controls.Add(Me.cloud2login)
        Me.Panel6.Controls.Add(Me.cloud2ip)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.cloudpass)
        Me.Panel6.Controls.Add(Me.cloudlogin)
        Me.Panel6.Controls.Add(Me.cloudip)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Visible = False
        Me.Panel6.Location = New System.Drawing.Point(10, 70)
        Me.Panel6.Size = New System.Drawing.Size(830, 250)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.TabIndex = 71
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 6)
        Me.Label6.Text = "DordaFen Cloud"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 72
        '
        'cloudip
        '
        Me.cloudip.AutoSize = True
        Me.cloudip.Location = New System.Drawing.Point(170, 6)
        Me.cloudip.Text = "cloud.example"
        Me.cloudip.Name = "cloudip"
        Me.cloudip.TabIndex = 73
        '
        'cloudlogin
        '
        Me.cloudlogin.AutoSize = True
        Me.cloudlogin.Location = New System.Drawing.Point(400, 6)
        Me.cloudlogin.Text = "DB_USER"
        Me.cloudlogin.Name = "cloudlogin"
        Me.cloudlogin.TabIndex = 74
        '
        'cloudpass
        '
        Me.cloudpass.AutoSize = True
        Me.cloudpass.Location = New System.Drawing.Point(560, 6)
        Me.cloudpass.Text = "DB_PASSWORD"
        Me.cloudpass.Name = "cloudpass"
        Me.cloudpass.TabIndex = 75
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 32)
        Me.Label7.Text = "DordaFen Cloud 2"
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 76
        '
        'cloud2ip
        '
        Me.cloud2ip.AutoSize = True
        Me.cloud2ip.Location = New System.Drawing.Point(170, 32)
        Me.cloud2ip.Text = "cloud2.example"
        Me.cloud2ip.Name = "cloud2ip"
        Me.cloud2ip.TabIndex = 77
        '
        'cloud2login
        '
        Me.cloud2login.AutoSize = True
        Me.cloud2login.Location = New System.Drawing.Point(400, 32)
        Me.cloud2login.Text = "DB_USER"
        Me.cloud2login.Name = "cloud2login"
        Me.cloud2login.TabIndex = 78
        '
        'cloud2pass
        '
        Me.cloud2pass.AutoSize = True
        Me.cloud2pass.Location = New System.Drawing.Point(560, 32)
        Me.cloud2pass.Text = "DB_PASSWORD"
        Me.cloud2pass.Name = "cloud2pass"
        Me.cloud2pass.TabIndex = 79
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 58)
        Me.Label8.Text = "DordaFen Cloud 3"
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 80
        '
        'cloud3ip
        '
        Me.cloud3ip.AutoSize = True
        Me.cloud3ip.Location = New System.Drawing.Point(170, 58)
        Me.cloud3ip.Text = "cloud3.example"
        Me.cloud3ip.Name = "cloud3ip"
        Me.cloud3ip.TabIndex = 81
        '
        'cloud3login
        '
        Me.cloud3login.AutoSize = True
        Me.cloud3login.Location = New System.Drawing.Point(400, 58)
        Me.cloud3login.Text = "DB_USER"
        Me.cloud3login.Name = "cloud3login"
        Me.cloud3login.TabIndex = 82
        '
        'cloud3pass
        '
        Me.cloud3pass.AutoSize = True
        Me.cloud3pass.Location = New System.Drawing.Point(560, 58)
        Me.cloud3pass.Text = "DB_PASSWORD"
        Me.cloud3pass.Name = "cloud3pass"
        Me.cloud3pass.TabIndex = 83
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 84)
        Me.Label9.Text = "DordaFen Cloud 4"
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 84
        '
        'cloud4ip
        '
        Me.cloud4ip.AutoSize = True
        Me.cloud4ip.Location = New System.Drawing.Point(170, 84)
        Me.cloud4ip.Text = "cloud4.example"
        Me.cloud4ip.Name = "cloud4ip"
        Me.cloud4ip.TabIndex = 85
        '
        'cloud4login
        '
        Me.cloud4login.AutoSize = True
        Me.cloud4login.Location = New System.Drawing.Point(400, 84)
        Me.cloud4login.Text = "DB_USER"
        Me.cloud4login.Name = "cloud4login"
        Me.cloud4login.TabIndex = 86
        '
        'cloud4pass
        '
        Me.cloud4pass.AutoSize = True
        Me.cloud4pass.Location = New System.Drawing.Point(560, 84)
        Me.cloud4pass.Text = "DB_PASSWORD"
        Me.cloud4pass.Name = "cloud4pass"
        Me.cloud4pass.TabIndex = 87
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 110)
        Me.Label10.Text = "DordaFen Cloud Connect"
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 88
        '
        'cloud5ip
        '
        Me.cloud5ip.AutoSize = True
        Me.cloud5ip.Location = New System.Drawing.Point(170, 110)
        Me.cloud5ip.Text = "cloud5.example"
        Me.cloud5ip.Name = "cloud5ip"
        Me.cloud5ip.TabIndex = 89
        '
        'cloud5login
        '
        Me.cloud5login.AutoSize = True
        Me.cloud5login.Location = New System.Drawing.Point(400, 110)
        Me.cloud5login.Text = "DB_USER"
        Me.cloud5login.Name = "cloud5login"
        Me.cloud5login.TabIndex = 90
        '
        'cloud5pass
        '
        Me.cloud5pass.AutoSize = True
        Me.cloud5pass.Location = New System.Drawing.Point(560, 110)
        Me.cloud5pass.Text = "DB_PASSWORD"
        Me.cloud5pass.Name = "cloud5pass"
        Me.cloud5pass.TabIndex = 91
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 140)
        Me.Label11.Text = "IP / Login / Password"
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 92
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DBverTBLTableAdapter = Me.DBverTBLTableAdapter
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DBverTBLBindingNavigator
        '
        Me.DBverTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DBverTBLBindingNavigator.BindingSource = Me.DBverTBLBindingSource
        Me.DBverTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DBverTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DBverTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DBverTBLBindingNavigatorSaveItem})
        Me.DBverTBLBindingNavigator.Location = New System.Drawing.Point(0, 40)
        Me.DBverTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DBverTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DBverTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DBverTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DBverTBLBindingNavigator.Name = "DBverTBLBindingNavigator"
        Me.DBverTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DBverTBLBindingNavigator.Text = "BindingNavigator1"
        Me.DBverTBLBindingNavigator.Visible = False
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.DBverTBLBindingNavigatorSaveItem.Name = "DBverTBLBindingNavigatorSaveItem"
        Me.DBverTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FolderBrowserDialog1 / OpenFileDialog1 / SaveFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Database (*.mdf)|*.mdf"
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(0, 0)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(900, 650)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(900, 650)
        Me.ShapeContainer1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(900, 650)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.serveronbtn)
        Me.Controls.Add(Me.LoadDllBtn)
        Me.Controls.Add(Me.UpdStatBtn)
        Me.Controls.Add(Me.LinkLabel8)
        Me.Controls.Add(Me.LinkLabel7)
        Me.Controls.Add(Me.LinkLabel6)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.RestartBtn)
        Me.Controls.Add(Me.LoginBtn)
        Me.Controls.Add(Me.DBVerLabel1)
        Me.Controls.Add(Me.DTConText)
        Me.Controls.Add(Me.ConTypeText)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.DBverTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DordaFen"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.groupBox3.ResumeLayout(False)
        Me.groupBox3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBverTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBverTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DBverTBLBindingNavigator.ResumeLayout(False)
        Me.DBverTBLBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
