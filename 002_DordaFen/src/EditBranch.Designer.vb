Namespace Global.DordaFen
Partial Class EditBranch
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim BranchNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditBranch))
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.BranchNameTextBox = New System.Windows.Forms.TextBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.CountryCMB = New System.Windows.Forms.ComboBox()
        Me.CountryListTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.CountryListTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CountryListTBLTableAdapter()
        Me.StateListTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.StateListTBLTableAdapter()
        Me.CompanyTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.CompanyTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BranchIDTXT = New System.Windows.Forms.TextBox()
        Me.CompanyNameTXT = New System.Windows.Forms.TextBox()
        Me.TAXNumberTXT = New System.Windows.Forms.TextBox()
        Me.StateCMB = New System.Windows.Forms.ComboBox()
        Me.StateListTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StkCalcMode = New System.Windows.Forms.ComboBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.LogoIMG = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.SaveBtn2 = New System.Windows.Forms.Button()
        Me.ConCurrencyModeComboBox = New System.Windows.Forms.ComboBox()
        Me.CurMajorCurrencyTextBox = New System.Windows.Forms.TextBox()
        Me.CurMinorCurrTextBox = New System.Windows.Forms.TextBox()
        Me.CurSymbolTextBox = New System.Windows.Forms.TextBox()
        Me.CurDefTaxTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.CurDecimalPlaceComboBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BackColorCmb = New System.Windows.Forms.ComboBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.BranchHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComLogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.ComTransactionQRcodeComboBox = New System.Windows.Forms.ComboBox()
        Me.ComBatchWiseCostingComboBox = New System.Windows.Forms.ComboBox()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.DutyAndTaxesPostingComboBox = New System.Windows.Forms.ComboBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.locationtxt = New System.Windows.Forms.TextBox()
        Me.emailtxt = New System.Windows.Forms.TextBox()
        Me.contactnotxt = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.NextBtn = New System.Windows.Forms.Button()
        Me.CountryCodeTXT = New System.Windows.Forms.TextBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.CityTXT = New System.Windows.Forms.TextBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.FlatTXT = New System.Windows.Forms.TextBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.BldgTXT = New System.Windows.Forms.TextBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.BlockTXT = New System.Windows.Forms.TextBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.StreetTXT = New System.Windows.Forms.TextBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.CRTxt = New System.Windows.Forms.TextBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CompanyTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComBatchWiseCosting = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComTransactionQRcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DutyAndTaxesPosting = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompContactNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompEmail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventoryLedgerPosting = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CRIdentifier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Street = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Block = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Building = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RoomUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.City = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CountryCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        BranchNameLabel = New System.Windows.Forms.Label()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryListTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CompanyTBLBindingNavigator.SuspendLayout()
        CType(Me.StateListTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoIMG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComLogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BranchNameLabel
        '
        BranchNameLabel.AutoSize = True
        BranchNameLabel.Location = New System.Drawing.Point(970, 74)
        BranchNameLabel.Name = "BranchNameLabel"
        BranchNameLabel.Size = New System.Drawing.Size(75, 13)
        BranchNameLabel.TabIndex = 0
        BranchNameLabel.Text = "Branch Name:"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(479, 1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 32)
        Me.Button4.TabIndex = 417
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(567, 33)
        Me.MoveLbl.TabIndex = 418
        Me.MoveLbl.Text = "  Edit Branch / Outlets"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(826, 610)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 27)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(567, 539)
        Me.ShapeContainer1.TabIndex = 419
        Me.ShapeContainer1.TabStop = False
        '
        'BranchNameTextBox
        '
        Me.BranchNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BranchHeadTblBindingSource, "BranchName", True))
        Me.BranchNameTextBox.Enabled = False
        Me.BranchNameTextBox.Location = New System.Drawing.Point(1051, 71)
        Me.BranchNameTextBox.Name = "BranchNameTextBox"
        Me.BranchNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BranchNameTextBox.TabIndex = 1
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Teal
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(7, 185)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(138, 21)
        Me.Button26.TabIndex = 524
        Me.Button26.Text = "Stock Calcuation Mode"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(275, 71)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(108, 21)
        Me.Button25.TabIndex = 523
        Me.Button25.Text = "TAX Type"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(17, 62)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(108, 20)
        Me.Button13.TabIndex = 522
        Me.Button13.Text = "Branch ID"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(7, 157)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(108, 20)
        Me.Button11.TabIndex = 520
        Me.Button11.Text = "Financial Year Start"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(275, 127)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(108, 21)
        Me.Button10.TabIndex = 519
        Me.Button10.Text = "Decimal Place"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(7, 128)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(108, 20)
        Me.Button9.TabIndex = 518
        Me.Button9.Text = "Currency Symbol"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(275, 100)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(108, 20)
        Me.Button7.TabIndex = 517
        Me.Button7.Text = "Minor Currency"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(17, 91)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 20)
        Me.Button1.TabIndex = 510
        Me.Button1.Text = "Company Name"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(7, 100)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(108, 20)
        Me.Button8.TabIndex = 516
        Me.Button8.Text = "Major Currency"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(7, 121)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(362, 21)
        Me.Button6.TabIndex = 515
        Me.Button6.Text = "Address"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(275, 40)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(108, 21)
        Me.Button5.TabIndex = 514
        Me.Button5.Text = "State"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(7, 70)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(109, 21)
        Me.Button2.TabIndex = 511
        Me.Button2.Text = "Currency Mode"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(7, 40)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(108, 21)
        Me.Button3.TabIndex = 513
        Me.Button3.Text = "Country"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(17, 125)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(108, 20)
        Me.Button14.TabIndex = 512
        Me.Button14.Text = "Tax Number"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'CountryCMB
        '
        Me.CountryCMB.DataSource = Me.CountryListTBLBindingSource
        Me.CountryCMB.DisplayMember = "ConCountry"
        Me.CountryCMB.FormattingEnabled = True
        Me.CountryCMB.Location = New System.Drawing.Point(115, 40)
        Me.CountryCMB.Name = "CountryCMB"
        Me.CountryCMB.Size = New System.Drawing.Size(141, 21)
        Me.CountryCMB.TabIndex = 525
        '
        'CountryListTBLBindingSource
        '
        Me.CountryListTBLBindingSource.DataMember = "CountryListTBL"
        Me.CountryListTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CompanyTBLBindingSource
        '
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CompanyTBLTableAdapter = Me.CompanyTBLTableAdapter
        Me.TableAdapterManager.CounterClossingTableAdapter = Nothing
        Me.TableAdapterManager.CounterTrSummaryTableAdapter = Nothing
        Me.TableAdapterManager.CounterUserLoginTableAdapter = Nothing
        Me.TableAdapterManager.CountryListTBLTableAdapter = Me.CountryListTBLTableAdapter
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
        Me.TableAdapterManager.StateListTBLTableAdapter = Me.StateListTBLTableAdapter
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
        'CountryListTBLTableAdapter
        '
        Me.CountryListTBLTableAdapter.ClearBeforeFill = True
        '
        'StateListTBLTableAdapter
        '
        Me.StateListTBLTableAdapter.ClearBeforeFill = True
        '
        'CompanyTBLBindingNavigator
        '
        Me.CompanyTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CompanyTBLBindingNavigator.BindingSource = Me.CompanyTBLBindingSource
        Me.CompanyTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CompanyTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CompanyTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CompanyTBLBindingNavigatorSaveItem})
        Me.CompanyTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CompanyTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CompanyTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CompanyTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CompanyTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CompanyTBLBindingNavigator.Name = "CompanyTBLBindingNavigator"
        Me.CompanyTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CompanyTBLBindingNavigator.Size = New System.Drawing.Size(544, 25)
        Me.CompanyTBLBindingNavigator.TabIndex = 526
        Me.CompanyTBLBindingNavigator.Text = "BindingNavigator1"
        Me.CompanyTBLBindingNavigator.Visible = False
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
        'CompanyTBLBindingNavigatorSaveItem
        '
        Me.CompanyTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CompanyTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("CompanyTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CompanyTBLBindingNavigatorSaveItem.Name = "CompanyTBLBindingNavigatorSaveItem"
        Me.CompanyTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CompanyTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BranchIDTXT
        '
        Me.BranchIDTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BranchIDTXT.Enabled = False
        Me.BranchIDTXT.Location = New System.Drawing.Point(125, 62)
        Me.BranchIDTXT.Name = "BranchIDTXT"
        Me.BranchIDTXT.Size = New System.Drawing.Size(141, 20)
        Me.BranchIDTXT.TabIndex = 527
        '
        'CompanyNameTXT
        '
        Me.CompanyNameTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyNameTXT.Location = New System.Drawing.Point(125, 91)
        Me.CompanyNameTXT.Name = "CompanyNameTXT"
        Me.CompanyNameTXT.Size = New System.Drawing.Size(409, 20)
        Me.CompanyNameTXT.TabIndex = 528
        '
        'TAXNumberTXT
        '
        Me.TAXNumberTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAXNumberTXT.Location = New System.Drawing.Point(125, 125)
        Me.TAXNumberTXT.Name = "TAXNumberTXT"
        Me.TAXNumberTXT.Size = New System.Drawing.Size(409, 20)
        Me.TAXNumberTXT.TabIndex = 529
        '
        'StateCMB
        '
        Me.StateCMB.DataSource = Me.StateListTBLBindingSource
        Me.StateCMB.DisplayMember = "StState"
        Me.StateCMB.FormattingEnabled = True
        Me.StateCMB.Location = New System.Drawing.Point(383, 40)
        Me.StateCMB.Name = "StateCMB"
        Me.StateCMB.Size = New System.Drawing.Size(142, 21)
        Me.StateCMB.TabIndex = 530
        '
        'StateListTBLBindingSource
        '
        Me.StateListTBLBindingSource.DataMember = "StateListTBL"
        Me.StateListTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'StkCalcMode
        '
        Me.StkCalcMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StkCalcMode.FormattingEnabled = True
        Me.StkCalcMode.Items.AddRange(New Object() {"By Item Cost", "By Vouchers Value"})
        Me.StkCalcMode.Location = New System.Drawing.Point(144, 185)
        Me.StkCalcMode.Name = "StkCalcMode"
        Me.StkCalcMode.Size = New System.Drawing.Size(381, 21)
        Me.StkCalcMode.TabIndex = 538
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Location = New System.Drawing.Point(7, 142)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(362, 74)
        Me.TextBox7.TabIndex = 539
        '
        'LogoIMG
        '
        Me.LogoIMG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogoIMG.Location = New System.Drawing.Point(382, 121)
        Me.LogoIMG.Name = "LogoIMG"
        Me.LogoIMG.Size = New System.Drawing.Size(150, 137)
        Me.LogoIMG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoIMG.TabIndex = 540
        Me.LogoIMG.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(476, 124)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel1.TabIndex = 541
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Select Logo"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(114, 157)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(142, 20)
        Me.DateTimePicker1.TabIndex = 542
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(383, 157)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(142, 20)
        Me.DateTimePicker2.TabIndex = 543
        '
        'SaveBtn2
        '
        Me.SaveBtn2.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveBtn2.FlatAppearance.BorderSize = 0
        Me.SaveBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn2.ForeColor = System.Drawing.Color.White
        Me.SaveBtn2.Location = New System.Drawing.Point(348, 289)
        Me.SaveBtn2.Name = "SaveBtn2"
        Me.SaveBtn2.Size = New System.Drawing.Size(176, 31)
        Me.SaveBtn2.TabIndex = 544
        Me.SaveBtn2.Text = "Update"
        Me.SaveBtn2.UseVisualStyleBackColor = False
        '
        'ConCurrencyModeComboBox
        '
        Me.ConCurrencyModeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "ConCurrencyMode", True))
        Me.ConCurrencyModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConCurrencyModeComboBox.FormattingEnabled = True
        Me.ConCurrencyModeComboBox.Items.AddRange(New Object() {"International", "Asian"})
        Me.ConCurrencyModeComboBox.Location = New System.Drawing.Point(115, 70)
        Me.ConCurrencyModeComboBox.Name = "ConCurrencyModeComboBox"
        Me.ConCurrencyModeComboBox.Size = New System.Drawing.Size(141, 21)
        Me.ConCurrencyModeComboBox.TabIndex = 1
        '
        'CurMajorCurrencyTextBox
        '
        Me.CurMajorCurrencyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "CurMajorCurrency", True))
        Me.CurMajorCurrencyTextBox.Location = New System.Drawing.Point(114, 100)
        Me.CurMajorCurrencyTextBox.Name = "CurMajorCurrencyTextBox"
        Me.CurMajorCurrencyTextBox.Size = New System.Drawing.Size(142, 20)
        Me.CurMajorCurrencyTextBox.TabIndex = 1
        '
        'CurMinorCurrTextBox
        '
        Me.CurMinorCurrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "CurMinorCurr", True))
        Me.CurMinorCurrTextBox.Location = New System.Drawing.Point(383, 100)
        Me.CurMinorCurrTextBox.Name = "CurMinorCurrTextBox"
        Me.CurMinorCurrTextBox.Size = New System.Drawing.Size(142, 20)
        Me.CurMinorCurrTextBox.TabIndex = 1
        '
        'CurSymbolTextBox
        '
        Me.CurSymbolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "CurSymbol", True))
        Me.CurSymbolTextBox.Location = New System.Drawing.Point(114, 128)
        Me.CurSymbolTextBox.Name = "CurSymbolTextBox"
        Me.CurSymbolTextBox.Size = New System.Drawing.Size(142, 20)
        Me.CurSymbolTextBox.TabIndex = 1
        '
        'CurDefTaxTypeComboBox
        '
        Me.CurDefTaxTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "CurDefTaxType", True))
        Me.CurDefTaxTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CurDefTaxTypeComboBox.FormattingEnabled = True
        Me.CurDefTaxTypeComboBox.Items.AddRange(New Object() {"VAT", "GST"})
        Me.CurDefTaxTypeComboBox.Location = New System.Drawing.Point(383, 71)
        Me.CurDefTaxTypeComboBox.Name = "CurDefTaxTypeComboBox"
        Me.CurDefTaxTypeComboBox.Size = New System.Drawing.Size(142, 21)
        Me.CurDefTaxTypeComboBox.TabIndex = 1
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(275, 157)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(108, 20)
        Me.Button16.TabIndex = 547
        Me.Button16.Text = "Financial Year End"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'CurDecimalPlaceComboBox
        '
        Me.CurDecimalPlaceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CountryListTBLBindingSource, "CurDecimalPlace", True))
        Me.CurDecimalPlaceComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CurDecimalPlaceComboBox.FormattingEnabled = True
        Me.CurDecimalPlaceComboBox.Items.AddRange(New Object() {"00", "000", "0000", "00000"})
        Me.CurDecimalPlaceComboBox.Location = New System.Drawing.Point(383, 127)
        Me.CurDecimalPlaceComboBox.Name = "CurDecimalPlaceComboBox"
        Me.CurDecimalPlaceComboBox.Size = New System.Drawing.Size(142, 21)
        Me.CurDecimalPlaceComboBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(22, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(488, 13)
        Me.Label1.TabIndex = 548
        Me.Label1.Text = "________________________________ BASIC SETTINGS ________________________________ "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(39, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(473, 13)
        Me.Label2.TabIndex = 549
        Me.Label2.Text = "________________________________ BRANCH INFO ________________________________ "
        '
        'BackColorCmb
        '
        Me.BackColorCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BackColorCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.BackColorCmb.FormattingEnabled = True
        Me.BackColorCmb.Items.AddRange(New Object() {"Azure", "PeachPuff", "Khaki", "PaleTurquoise", "LightBlue", "LightSteelBlue", "Thistle", "LavenderBlush", "Pink"})
        Me.BackColorCmb.Location = New System.Drawing.Point(385, 62)
        Me.BackColorCmb.Name = "BackColorCmb"
        Me.BackColorCmb.Size = New System.Drawing.Size(149, 21)
        Me.BackColorCmb.TabIndex = 551
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(285, 62)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(100, 21)
        Me.Button12.TabIndex = 550
        Me.Button12.Text = "Back Color"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'BranchHeadTblDataGridView
        '
        Me.BranchHeadTblDataGridView.AllowUserToAddRows = False
        Me.BranchHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.BranchHeadTblDataGridView.AutoGenerateColumns = False
        Me.BranchHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BranchHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn20})
        Me.BranchHeadTblDataGridView.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchHeadTblDataGridView.Location = New System.Drawing.Point(618, 154)
        Me.BranchHeadTblDataGridView.Name = "BranchHeadTblDataGridView"
        Me.BranchHeadTblDataGridView.ReadOnly = True
        Me.BranchHeadTblDataGridView.Size = New System.Drawing.Size(300, 73)
        Me.BranchHeadTblDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "BranchName"
        Me.DataGridViewTextBoxColumn17.HeaderText = "BranchName"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "BranchBackColor"
        Me.DataGridViewTextBoxColumn20.HeaderText = "BranchBackColor"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'ComLogoPictureBox
        '
        Me.ComLogoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' Mono's Binding constructor drops formattingEnabled; set again so a NULL logo is skipped for this
        ' control instead of stopping the push to every CompanyTBL control.
        Me.ComLogoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.CompanyTBLBindingSource, "ComLogo", True) With {.FormattingEnabled = True})
        Me.ComLogoPictureBox.Location = New System.Drawing.Point(942, 157)
        Me.ComLogoPictureBox.Name = "ComLogoPictureBox"
        Me.ComLogoPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.ComLogoPictureBox.TabIndex = 1
        Me.ComLogoPictureBox.TabStop = False
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(383, 122)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(32, 12)
        Me.LinkLabel3.TabIndex = 554
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Delete"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(855, 336)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(41, 32)
        Me.PictureBox1.TabIndex = 555
        Me.PictureBox1.TabStop = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Teal
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(275, 216)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(108, 21)
        Me.Button30.TabIndex = 561
        Me.Button30.Text = "QR Code"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Teal
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(7, 216)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(108, 21)
        Me.Button29.TabIndex = 559
        Me.Button29.Text = "Batch Wise Pricing"
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'ComTransactionQRcodeComboBox
        '
        Me.ComTransactionQRcodeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComTransactionQRcode", True))
        Me.ComTransactionQRcodeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComTransactionQRcodeComboBox.FormattingEnabled = True
        Me.ComTransactionQRcodeComboBox.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.ComTransactionQRcodeComboBox.Location = New System.Drawing.Point(383, 216)
        Me.ComTransactionQRcodeComboBox.Name = "ComTransactionQRcodeComboBox"
        Me.ComTransactionQRcodeComboBox.Size = New System.Drawing.Size(141, 21)
        Me.ComTransactionQRcodeComboBox.TabIndex = 562
        '
        'ComBatchWiseCostingComboBox
        '
        Me.ComBatchWiseCostingComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "ComBatchWiseCosting", True))
        Me.ComBatchWiseCostingComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBatchWiseCostingComboBox.FormattingEnabled = True
        Me.ComBatchWiseCostingComboBox.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.ComBatchWiseCostingComboBox.Location = New System.Drawing.Point(114, 216)
        Me.ComBatchWiseCostingComboBox.Name = "ComBatchWiseCostingComboBox"
        Me.ComBatchWiseCostingComboBox.Size = New System.Drawing.Size(142, 21)
        Me.ComBatchWiseCostingComboBox.TabIndex = 560
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Teal
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(7, 248)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(186, 21)
        Me.Button31.TabIndex = 563
        Me.Button31.Text = "Duty and Taxes Posting"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button31.UseVisualStyleBackColor = False
        '
        'DutyAndTaxesPostingComboBox
        '
        Me.DutyAndTaxesPostingComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyTBLBindingSource, "DutyAndTaxesPosting", True))
        Me.DutyAndTaxesPostingComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DutyAndTaxesPostingComboBox.FormattingEnabled = True
        Me.DutyAndTaxesPostingComboBox.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.DutyAndTaxesPostingComboBox.Location = New System.Drawing.Point(193, 248)
        Me.DutyAndTaxesPostingComboBox.Name = "DutyAndTaxesPostingComboBox"
        Me.DutyAndTaxesPostingComboBox.Size = New System.Drawing.Size(332, 21)
        Me.DutyAndTaxesPostingComboBox.TabIndex = 1
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Teal
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(7, 274)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(108, 20)
        Me.Button18.TabIndex = 571
        Me.Button18.Text = "Location"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Teal
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(7, 248)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(108, 20)
        Me.Button17.TabIndex = 569
        Me.Button17.Text = "E-Mail"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(7, 222)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(108, 20)
        Me.Button15.TabIndex = 567
        Me.Button15.Text = "Contact No."
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'locationtxt
        '
        Me.locationtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.locationtxt.Location = New System.Drawing.Point(115, 274)
        Me.locationtxt.Name = "locationtxt"
        Me.locationtxt.Size = New System.Drawing.Size(254, 20)
        Me.locationtxt.TabIndex = 574
        '
        'emailtxt
        '
        Me.emailtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.emailtxt.Location = New System.Drawing.Point(115, 248)
        Me.emailtxt.Name = "emailtxt"
        Me.emailtxt.Size = New System.Drawing.Size(254, 20)
        Me.emailtxt.TabIndex = 573
        '
        'contactnotxt
        '
        Me.contactnotxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.contactnotxt.Location = New System.Drawing.Point(115, 222)
        Me.contactnotxt.Name = "contactnotxt"
        Me.contactnotxt.Size = New System.Drawing.Size(254, 20)
        Me.contactnotxt.TabIndex = 572
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(6, 155)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(554, 375)
        Me.TabControl1.TabIndex = 575
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.NextBtn)
        Me.TabPage1.Controls.Add(Me.CountryCodeTXT)
        Me.TabPage1.Controls.Add(Me.locationtxt)
        Me.TabPage1.Controls.Add(Me.Button27)
        Me.TabPage1.Controls.Add(Me.emailtxt)
        Me.TabPage1.Controls.Add(Me.CityTXT)
        Me.TabPage1.Controls.Add(Me.contactnotxt)
        Me.TabPage1.Controls.Add(Me.Button23)
        Me.TabPage1.Controls.Add(Me.Button18)
        Me.TabPage1.Controls.Add(Me.FlatTXT)
        Me.TabPage1.Controls.Add(Me.Button17)
        Me.TabPage1.Controls.Add(Me.Button24)
        Me.TabPage1.Controls.Add(Me.Button15)
        Me.TabPage1.Controls.Add(Me.BldgTXT)
        Me.TabPage1.Controls.Add(Me.Button21)
        Me.TabPage1.Controls.Add(Me.LinkLabel3)
        Me.TabPage1.Controls.Add(Me.BlockTXT)
        Me.TabPage1.Controls.Add(Me.Button22)
        Me.TabPage1.Controls.Add(Me.StreetTXT)
        Me.TabPage1.Controls.Add(Me.Button20)
        Me.TabPage1.Controls.Add(Me.CRTxt)
        Me.TabPage1.Controls.Add(Me.Button19)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.LinkLabel1)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.LogoIMG)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(546, 346)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Address Details"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'NextBtn
        '
        Me.NextBtn.BackColor = System.Drawing.Color.Teal
        Me.NextBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.NextBtn.FlatAppearance.BorderSize = 0
        Me.NextBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.NextBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NextBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextBtn.ForeColor = System.Drawing.Color.White
        Me.NextBtn.Location = New System.Drawing.Point(364, 306)
        Me.NextBtn.Name = "NextBtn"
        Me.NextBtn.Size = New System.Drawing.Size(176, 31)
        Me.NextBtn.TabIndex = 584
        Me.NextBtn.Text = "Next"
        Me.NextBtn.UseVisualStyleBackColor = False
        '
        'CountryCodeTXT
        '
        Me.CountryCodeTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CountryCodeTXT.Location = New System.Drawing.Point(114, 95)
        Me.CountryCodeTXT.MaxLength = 2
        Me.CountryCodeTXT.Name = "CountryCodeTXT"
        Me.CountryCodeTXT.Size = New System.Drawing.Size(142, 20)
        Me.CountryCodeTXT.TabIndex = 582
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Teal
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(7, 95)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(108, 20)
        Me.Button27.TabIndex = 581
        Me.Button27.Text = "CountryCode"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
        '
        'CityTXT
        '
        Me.CityTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CityTXT.Location = New System.Drawing.Point(381, 67)
        Me.CityTXT.MaxLength = 40
        Me.CityTXT.Name = "CityTXT"
        Me.CityTXT.Size = New System.Drawing.Size(143, 20)
        Me.CityTXT.TabIndex = 580
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(274, 67)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(108, 20)
        Me.Button23.TabIndex = 579
        Me.Button23.Text = "City"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.UseVisualStyleBackColor = False
        '
        'FlatTXT
        '
        Me.FlatTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlatTXT.Location = New System.Drawing.Point(114, 69)
        Me.FlatTXT.MaxLength = 10
        Me.FlatTXT.Name = "FlatTXT"
        Me.FlatTXT.Size = New System.Drawing.Size(142, 20)
        Me.FlatTXT.TabIndex = 578
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Teal
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(7, 69)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(108, 20)
        Me.Button24.TabIndex = 577
        Me.Button24.Text = "Flat / Unit"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.UseVisualStyleBackColor = False
        '
        'BldgTXT
        '
        Me.BldgTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BldgTXT.Location = New System.Drawing.Point(382, 41)
        Me.BldgTXT.MaxLength = 40
        Me.BldgTXT.Name = "BldgTXT"
        Me.BldgTXT.Size = New System.Drawing.Size(143, 20)
        Me.BldgTXT.TabIndex = 576
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Teal
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(275, 41)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(108, 20)
        Me.Button21.TabIndex = 575
        Me.Button21.Text = "Building"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.UseVisualStyleBackColor = False
        '
        'BlockTXT
        '
        Me.BlockTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockTXT.Location = New System.Drawing.Point(114, 43)
        Me.BlockTXT.MaxLength = 10
        Me.BlockTXT.Name = "BlockTXT"
        Me.BlockTXT.Size = New System.Drawing.Size(142, 20)
        Me.BlockTXT.TabIndex = 574
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Teal
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(7, 43)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(108, 20)
        Me.Button22.TabIndex = 573
        Me.Button22.Text = "Block"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.UseVisualStyleBackColor = False
        '
        'StreetTXT
        '
        Me.StreetTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StreetTXT.Location = New System.Drawing.Point(382, 15)
        Me.StreetTXT.MaxLength = 60
        Me.StreetTXT.Name = "StreetTXT"
        Me.StreetTXT.Size = New System.Drawing.Size(143, 20)
        Me.StreetTXT.TabIndex = 572
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(275, 15)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(108, 20)
        Me.Button20.TabIndex = 571
        Me.Button20.Text = "Street"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.UseVisualStyleBackColor = False
        '
        'CRTxt
        '
        Me.CRTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CRTxt.Location = New System.Drawing.Point(114, 17)
        Me.CRTxt.MaxLength = 100
        Me.CRTxt.Name = "CRTxt"
        Me.CRTxt.Size = New System.Drawing.Size(142, 20)
        Me.CRTxt.TabIndex = 570
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Teal
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(7, 17)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(108, 20)
        Me.Button19.TabIndex = 569
        Me.Button19.Text = "CR No."
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.DutyAndTaxesPostingComboBox)
        Me.TabPage2.Controls.Add(Me.Button11)
        Me.TabPage2.Controls.Add(Me.Button31)
        Me.TabPage2.Controls.Add(Me.Button25)
        Me.TabPage2.Controls.Add(Me.Button30)
        Me.TabPage2.Controls.Add(Me.Button26)
        Me.TabPage2.Controls.Add(Me.Button29)
        Me.TabPage2.Controls.Add(Me.CountryCMB)
        Me.TabPage2.Controls.Add(Me.ComTransactionQRcodeComboBox)
        Me.TabPage2.Controls.Add(Me.StateCMB)
        Me.TabPage2.Controls.Add(Me.ComBatchWiseCostingComboBox)
        Me.TabPage2.Controls.Add(Me.StkCalcMode)
        Me.TabPage2.Controls.Add(Me.DateTimePicker1)
        Me.TabPage2.Controls.Add(Me.DateTimePicker2)
        Me.TabPage2.Controls.Add(Me.SaveBtn2)
        Me.TabPage2.Controls.Add(Me.ConCurrencyModeComboBox)
        Me.TabPage2.Controls.Add(Me.CurMajorCurrencyTextBox)
        Me.TabPage2.Controls.Add(Me.CurMinorCurrTextBox)
        Me.TabPage2.Controls.Add(Me.CurSymbolTextBox)
        Me.TabPage2.Controls.Add(Me.CurDefTaxTypeComboBox)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.Button16)
        Me.TabPage2.Controls.Add(Me.CurDecimalPlaceComboBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(546, 346)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Basic Settings"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CompanyTBLDataGridView
        '
        Me.CompanyTBLDataGridView.AllowUserToAddRows = False
        Me.CompanyTBLDataGridView.AllowUserToDeleteRows = False
        Me.CompanyTBLDataGridView.AutoGenerateColumns = False
        Me.CompanyTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CompanyTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn6, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn16, Me.ComBatchWiseCosting, Me.ComTransactionQRcode, Me.DutyAndTaxesPosting, Me.CompContactNo, Me.CompEmail, Me.CompLocation, Me.InventoryLedgerPosting, Me.CRIdentifier, Me.Street, Me.Block, Me.Building, Me.RoomUnit, Me.City, Me.CountryCode})
        Me.CompanyTBLDataGridView.DataSource = Me.CompanyTBLBindingSource
        Me.CompanyTBLDataGridView.Location = New System.Drawing.Point(618, 46)
        Me.CompanyTBLDataGridView.Name = "CompanyTBLDataGridView"
        Me.CompanyTBLDataGridView.ReadOnly = True
        Me.CompanyTBLDataGridView.Size = New System.Drawing.Size(300, 91)
        Me.CompanyTBLDataGridView.TabIndex = 576
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ComBranch"
        Me.DataGridViewTextBoxColumn14.HeaderText = "ComBranch"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ComName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ComName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ComTaxNo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ComTaxNo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ComAddress"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ComAddress"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "ComLogo"
        Me.DataGridViewImageColumn1.HeaderText = "ComLogo"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ComCountry"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ComCountry"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ComState"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ComState"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn7.HeaderText = "ComCurrencyMode"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ComTaxType"
        Me.DataGridViewTextBoxColumn15.HeaderText = "ComTaxType"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ComMajorCur"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ComMajorCur"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ComMinorCur"
        Me.DataGridViewTextBoxColumn9.HeaderText = "ComMinorCur"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ComSymbol"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ComSymbol"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn13.HeaderText = "ComDesimalPls"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn11.HeaderText = "ComFinancialYearStart"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn12.HeaderText = "ComFinancialYearEnd"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ComStockCalculationMode"
        Me.DataGridViewTextBoxColumn16.HeaderText = "ComStockCalculationMode"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'ComBatchWiseCosting
        '
        Me.ComBatchWiseCosting.DataPropertyName = "ComBatchWiseCosting"
        Me.ComBatchWiseCosting.HeaderText = "ComBatchWiseCosting"
        Me.ComBatchWiseCosting.Name = "ComBatchWiseCosting"
        Me.ComBatchWiseCosting.ReadOnly = True
        '
        'ComTransactionQRcode
        '
        Me.ComTransactionQRcode.DataPropertyName = "ComTransactionQRcode"
        Me.ComTransactionQRcode.HeaderText = "ComTransactionQRcode"
        Me.ComTransactionQRcode.Name = "ComTransactionQRcode"
        Me.ComTransactionQRcode.ReadOnly = True
        '
        'DutyAndTaxesPosting
        '
        Me.DutyAndTaxesPosting.DataPropertyName = "DutyAndTaxesPosting"
        Me.DutyAndTaxesPosting.HeaderText = "DutyAndTaxesPosting"
        Me.DutyAndTaxesPosting.Name = "DutyAndTaxesPosting"
        Me.DutyAndTaxesPosting.ReadOnly = True
        '
        'CompContactNo
        '
        Me.CompContactNo.DataPropertyName = "CompContactNo"
        Me.CompContactNo.HeaderText = "CompContactNo"
        Me.CompContactNo.Name = "CompContactNo"
        Me.CompContactNo.ReadOnly = True
        '
        'CompEmail
        '
        Me.CompEmail.DataPropertyName = "CompEmail"
        Me.CompEmail.HeaderText = "CompEmail"
        Me.CompEmail.Name = "CompEmail"
        Me.CompEmail.ReadOnly = True
        '
        'CompLocation
        '
        Me.CompLocation.DataPropertyName = "CompLocation"
        Me.CompLocation.HeaderText = "CompLocation"
        Me.CompLocation.Name = "CompLocation"
        Me.CompLocation.ReadOnly = True
        '
        'InventoryLedgerPosting
        '
        Me.InventoryLedgerPosting.DataPropertyName = "InventoryLedgerPosting"
        Me.InventoryLedgerPosting.HeaderText = "InventoryLedgerPosting 22"
        Me.InventoryLedgerPosting.Name = "InventoryLedgerPosting"
        Me.InventoryLedgerPosting.ReadOnly = True
        '
        'CRIdentifier
        '
        Me.CRIdentifier.DataPropertyName = "CRIdentifier"
        Me.CRIdentifier.HeaderText = "CRIdentifier"
        Me.CRIdentifier.Name = "CRIdentifier"
        Me.CRIdentifier.ReadOnly = True
        '
        'Street
        '
        Me.Street.DataPropertyName = "Street"
        Me.Street.HeaderText = "Street"
        Me.Street.Name = "Street"
        Me.Street.ReadOnly = True
        '
        'Block
        '
        Me.Block.DataPropertyName = "Block"
        Me.Block.HeaderText = "Block"
        Me.Block.Name = "Block"
        Me.Block.ReadOnly = True
        '
        'Building
        '
        Me.Building.DataPropertyName = "Building"
        Me.Building.HeaderText = "Building"
        Me.Building.Name = "Building"
        Me.Building.ReadOnly = True
        '
        'RoomUnit
        '
        Me.RoomUnit.DataPropertyName = "RoomUnit"
        Me.RoomUnit.HeaderText = "RoomUnit"
        Me.RoomUnit.Name = "RoomUnit"
        Me.RoomUnit.ReadOnly = True
        '
        'City
        '
        Me.City.DataPropertyName = "City"
        Me.City.HeaderText = "City"
        Me.City.Name = "City"
        Me.City.ReadOnly = True
        '
        'CountryCode
        '
        Me.CountryCode.DataPropertyName = "CountryCode"
        Me.CountryCode.HeaderText = "CountryCode"
        Me.CountryCode.Name = "CountryCode"
        Me.CountryCode.ReadOnly = True
        '
        'EditBranch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 539)
        Me.Controls.Add(Me.CompanyTBLDataGridView)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ComLogoPictureBox)
        Me.Controls.Add(Me.BranchHeadTblDataGridView)
        Me.Controls.Add(Me.BackColorCmb)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TAXNumberTXT)
        Me.Controls.Add(Me.CompanyNameTXT)
        Me.Controls.Add(Me.BranchIDTXT)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.CompanyTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "EditBranch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewBranch"
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryListTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CompanyTBLBindingNavigator.ResumeLayout(False)
        Me.CompanyTBLBindingNavigator.PerformLayout()
        CType(Me.StateListTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoIMG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComLogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.CompanyTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
