Namespace Global.DordaFen
Partial Class NewProject
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim LastINVNoLabel As System.Windows.Forms.Label
        Dim ProjectDaysLabel As System.Windows.Forms.Label
        Dim ProjectSupervisorLabel As System.Windows.Forms.Label
        Dim ProjectAssignedPersonsLabel As System.Windows.Forms.Label
        Dim ProjectEstimatedAmtLabel As System.Windows.Forms.Label
        Dim ProjectNotesLabel As System.Windows.Forms.Label
        Dim ProjectDescriptionLabel As System.Windows.Forms.Label
        Dim PrCsIDLabel As System.Windows.Forms.Label
        Dim PrSerialNumberLabel As System.Windows.Forms.Label
        Dim PrDescriptionLabel As System.Windows.Forms.Label
        Dim PrCustomerNameLabel As System.Windows.Forms.Label
        Dim PrCustomerContactLabel As System.Windows.Forms.Label
        Dim PrCustomerAddressLabel As System.Windows.Forms.Label
        Dim PrJobLocationLabel As System.Windows.Forms.Label
        Dim PrStartDateLabel As System.Windows.Forms.Label
        Dim PrEndDateLabel As System.Windows.Forms.Label
        Dim PrReferanceLabel As System.Windows.Forms.Label
        Dim PrSupervisorLabel As System.Windows.Forms.Label
        Dim PrAssignedPersonLabel As System.Windows.Forms.Label
        Dim PrEstAmtLabel As System.Windows.Forms.Label
        Dim PrNotesLabel As System.Windows.Forms.Label
        Dim PrCustom1Label As System.Windows.Forms.Label
        Dim PrCustom2Label As System.Windows.Forms.Label
        Dim PrCustom3Label As System.Windows.Forms.Label
        Dim PrCustom4Label As System.Windows.Forms.Label
        Dim PrCustom5Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewProject))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.SaveAndClose = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ProjectNoTxt = New System.Windows.Forms.TextBox()
        Me.serialnumberlbl = New System.Windows.Forms.Button()
        Me.noteslbl = New System.Windows.Forms.Button()
        Me.ProjectDescripTxt = New System.Windows.Forms.TextBox()
        Me.supervisorlbl = New System.Windows.Forms.Button()
        Me.SupervoicerTxt = New System.Windows.Forms.TextBox()
        Me.referancelbl = New System.Windows.Forms.Button()
        Me.ProjectRefTxt = New System.Windows.Forms.TextBox()
        Me.estemtlbl = New System.Windows.Forms.Button()
        Me.EstimatedAmtTxt = New System.Windows.Forms.TextBox()
        Me.enddatelbl = New System.Windows.Forms.Button()
        Me.EndDtTxt = New System.Windows.Forms.DateTimePicker()
        Me.startdatelbl = New System.Windows.Forms.Button()
        Me.StartDtTxt = New System.Windows.Forms.DateTimePicker()
        Me.joblocationlbl = New System.Windows.Forms.Button()
        Me.ProjectLocationTxt = New System.Windows.Forms.TextBox()
        Me.customercontactlbl = New System.Windows.Forms.Button()
        Me.CustomerContactTxt = New System.Windows.Forms.TextBox()
        Me.cusaddresslbl = New System.Windows.Forms.Button()
        Me.CustomerAddress = New System.Windows.Forms.TextBox()
        Me.customernamelbl = New System.Windows.Forms.Button()
        Me.CustomerNameTxt = New System.Windows.Forms.TextBox()
        Me.descriptionlbl = New System.Windows.Forms.Button()
        Me.ProjectNameTxt = New System.Windows.Forms.TextBox()
        Me.VoucherSettingTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.VoucherSettingTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LastINVNoTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.assignedpersonlbl = New System.Windows.Forms.Button()
        Me.AssignedPersTxt = New System.Windows.Forms.TextBox()
        Me.saveandprintbtn = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.DescriptionTxt = New System.Windows.Forms.TextBox()
        Me.datedefrtxt = New System.Windows.Forms.TextBox()
        Me.VoucherSettingTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ProjectItemHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProjectItemHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ProjectItemHeadTableAdapter()
        Me.ProjectItemHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjectDaysTextBox = New System.Windows.Forms.TextBox()
        Me.ProjectSupervisorTextBox = New System.Windows.Forms.TextBox()
        Me.ProjectAssignedPersonsTextBox = New System.Windows.Forms.TextBox()
        Me.ProjectEstimatedAmtTextBox = New System.Windows.Forms.TextBox()
        Me.ProjectNotesTextBox = New System.Windows.Forms.TextBox()
        Me.ProjectDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.Custom1LBL = New System.Windows.Forms.Button()
        Me.Custom1Txt = New System.Windows.Forms.TextBox()
        Me.Custom2LBL = New System.Windows.Forms.Button()
        Me.Custom2Txt = New System.Windows.Forms.TextBox()
        Me.Custom3LBL = New System.Windows.Forms.Button()
        Me.Custom3Txt = New System.Windows.Forms.TextBox()
        Me.Custom5LBL = New System.Windows.Forms.Button()
        Me.Custom5Txt = New System.Windows.Forms.TextBox()
        Me.Custom4LBL = New System.Windows.Forms.Button()
        Me.Custom4Txt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ProjectLabelsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProjectLabelsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ProjectLabelsTBLTableAdapter()
        Me.PrCsIDTextBox = New System.Windows.Forms.TextBox()
        Me.PrSerialNumberTextBox = New System.Windows.Forms.TextBox()
        Me.PrDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustomerNameTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustomerContactTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustomerAddressTextBox = New System.Windows.Forms.TextBox()
        Me.PrJobLocationTextBox = New System.Windows.Forms.TextBox()
        Me.PrStartDateTextBox = New System.Windows.Forms.TextBox()
        Me.PrEndDateTextBox = New System.Windows.Forms.TextBox()
        Me.PrReferanceTextBox = New System.Windows.Forms.TextBox()
        Me.PrSupervisorTextBox = New System.Windows.Forms.TextBox()
        Me.PrAssignedPersonTextBox = New System.Windows.Forms.TextBox()
        Me.PrEstAmtTextBox = New System.Windows.Forms.TextBox()
        Me.PrNotesTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom1TextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom2TextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom3TextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom4TextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom5TextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.JobRefNoTXT = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.WIPCategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WIPCategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.WIPCategoryHeadTableAdapter()
        LastINVNoLabel = New System.Windows.Forms.Label()
        ProjectDaysLabel = New System.Windows.Forms.Label()
        ProjectSupervisorLabel = New System.Windows.Forms.Label()
        ProjectAssignedPersonsLabel = New System.Windows.Forms.Label()
        ProjectEstimatedAmtLabel = New System.Windows.Forms.Label()
        ProjectNotesLabel = New System.Windows.Forms.Label()
        ProjectDescriptionLabel = New System.Windows.Forms.Label()
        PrCsIDLabel = New System.Windows.Forms.Label()
        PrSerialNumberLabel = New System.Windows.Forms.Label()
        PrDescriptionLabel = New System.Windows.Forms.Label()
        PrCustomerNameLabel = New System.Windows.Forms.Label()
        PrCustomerContactLabel = New System.Windows.Forms.Label()
        PrCustomerAddressLabel = New System.Windows.Forms.Label()
        PrJobLocationLabel = New System.Windows.Forms.Label()
        PrStartDateLabel = New System.Windows.Forms.Label()
        PrEndDateLabel = New System.Windows.Forms.Label()
        PrReferanceLabel = New System.Windows.Forms.Label()
        PrSupervisorLabel = New System.Windows.Forms.Label()
        PrAssignedPersonLabel = New System.Windows.Forms.Label()
        PrEstAmtLabel = New System.Windows.Forms.Label()
        PrNotesLabel = New System.Windows.Forms.Label()
        PrCustom1Label = New System.Windows.Forms.Label()
        PrCustom2Label = New System.Windows.Forms.Label()
        PrCustom3Label = New System.Windows.Forms.Label()
        PrCustom4Label = New System.Windows.Forms.Label()
        PrCustom5Label = New System.Windows.Forms.Label()
        CType(Me.VoucherSettingTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VoucherSettingTBLBindingNavigator.SuspendLayout()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectItemHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectItemHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectLabelsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.WIPCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LastINVNoLabel
        '
        LastINVNoLabel.AutoSize = True
        LastINVNoLabel.Enabled = False
        LastINVNoLabel.Location = New System.Drawing.Point(1193, 89)
        LastINVNoLabel.Name = "LastINVNoLabel"
        LastINVNoLabel.Size = New System.Drawing.Size(65, 13)
        LastINVNoLabel.TabIndex = 0
        LastINVNoLabel.Text = "Last INVNo:"
        '
        'ProjectDaysLabel
        '
        ProjectDaysLabel.AutoSize = True
        ProjectDaysLabel.Enabled = False
        ProjectDaysLabel.Location = New System.Drawing.Point(992, 119)
        ProjectDaysLabel.Name = "ProjectDaysLabel"
        ProjectDaysLabel.Size = New System.Drawing.Size(70, 13)
        ProjectDaysLabel.TabIndex = 0
        ProjectDaysLabel.Text = "Project Days:"
        '
        'ProjectSupervisorLabel
        '
        ProjectSupervisorLabel.AutoSize = True
        ProjectSupervisorLabel.Enabled = False
        ProjectSupervisorLabel.Location = New System.Drawing.Point(966, 156)
        ProjectSupervisorLabel.Name = "ProjectSupervisorLabel"
        ProjectSupervisorLabel.Size = New System.Drawing.Size(96, 13)
        ProjectSupervisorLabel.TabIndex = 2
        ProjectSupervisorLabel.Text = "Project Supervisor:"
        '
        'ProjectAssignedPersonsLabel
        '
        ProjectAssignedPersonsLabel.AutoSize = True
        ProjectAssignedPersonsLabel.Enabled = False
        ProjectAssignedPersonsLabel.Location = New System.Drawing.Point(932, 182)
        ProjectAssignedPersonsLabel.Name = "ProjectAssignedPersonsLabel"
        ProjectAssignedPersonsLabel.Size = New System.Drawing.Size(130, 13)
        ProjectAssignedPersonsLabel.TabIndex = 0
        ProjectAssignedPersonsLabel.Text = "Project Assigned Persons:"
        '
        'ProjectEstimatedAmtLabel
        '
        ProjectEstimatedAmtLabel.AutoSize = True
        ProjectEstimatedAmtLabel.Enabled = False
        ProjectEstimatedAmtLabel.Location = New System.Drawing.Point(949, 208)
        ProjectEstimatedAmtLabel.Name = "ProjectEstimatedAmtLabel"
        ProjectEstimatedAmtLabel.Size = New System.Drawing.Size(113, 13)
        ProjectEstimatedAmtLabel.TabIndex = 0
        ProjectEstimatedAmtLabel.Text = "Project Estimated Amt:"
        '
        'ProjectNotesLabel
        '
        ProjectNotesLabel.AutoSize = True
        ProjectNotesLabel.Enabled = False
        ProjectNotesLabel.Location = New System.Drawing.Point(988, 234)
        ProjectNotesLabel.Name = "ProjectNotesLabel"
        ProjectNotesLabel.Size = New System.Drawing.Size(74, 13)
        ProjectNotesLabel.TabIndex = 0
        ProjectNotesLabel.Text = "Project Notes:"
        '
        'ProjectDescriptionLabel
        '
        ProjectDescriptionLabel.AutoSize = True
        ProjectDescriptionLabel.Location = New System.Drawing.Point(963, 83)
        ProjectDescriptionLabel.Name = "ProjectDescriptionLabel"
        ProjectDescriptionLabel.Size = New System.Drawing.Size(99, 13)
        ProjectDescriptionLabel.TabIndex = 0
        ProjectDescriptionLabel.Text = "Project Description:"
        '
        'PrCsIDLabel
        '
        PrCsIDLabel.AutoSize = True
        PrCsIDLabel.Location = New System.Drawing.Point(19, 38)
        PrCsIDLabel.Name = "PrCsIDLabel"
        PrCsIDLabel.Size = New System.Drawing.Size(49, 13)
        PrCsIDLabel.TabIndex = 0
        PrCsIDLabel.Text = "Pr Cs ID:"
        '
        'PrSerialNumberLabel
        '
        PrSerialNumberLabel.AutoSize = True
        PrSerialNumberLabel.Location = New System.Drawing.Point(19, 64)
        PrSerialNumberLabel.Name = "PrSerialNumberLabel"
        PrSerialNumberLabel.Size = New System.Drawing.Size(89, 13)
        PrSerialNumberLabel.TabIndex = 2
        PrSerialNumberLabel.Text = "Pr Serial Number:"
        '
        'PrDescriptionLabel
        '
        PrDescriptionLabel.AutoSize = True
        PrDescriptionLabel.Location = New System.Drawing.Point(19, 90)
        PrDescriptionLabel.Name = "PrDescriptionLabel"
        PrDescriptionLabel.Size = New System.Drawing.Size(76, 13)
        PrDescriptionLabel.TabIndex = 4
        PrDescriptionLabel.Text = "Pr Description:"
        '
        'PrCustomerNameLabel
        '
        PrCustomerNameLabel.AutoSize = True
        PrCustomerNameLabel.Location = New System.Drawing.Point(19, 116)
        PrCustomerNameLabel.Name = "PrCustomerNameLabel"
        PrCustomerNameLabel.Size = New System.Drawing.Size(98, 13)
        PrCustomerNameLabel.TabIndex = 6
        PrCustomerNameLabel.Text = "Pr Customer Name:"
        '
        'PrCustomerContactLabel
        '
        PrCustomerContactLabel.AutoSize = True
        PrCustomerContactLabel.Location = New System.Drawing.Point(19, 142)
        PrCustomerContactLabel.Name = "PrCustomerContactLabel"
        PrCustomerContactLabel.Size = New System.Drawing.Size(107, 13)
        PrCustomerContactLabel.TabIndex = 8
        PrCustomerContactLabel.Text = "Pr Customer Contact:"
        '
        'PrCustomerAddressLabel
        '
        PrCustomerAddressLabel.AutoSize = True
        PrCustomerAddressLabel.Location = New System.Drawing.Point(19, 168)
        PrCustomerAddressLabel.Name = "PrCustomerAddressLabel"
        PrCustomerAddressLabel.Size = New System.Drawing.Size(108, 13)
        PrCustomerAddressLabel.TabIndex = 10
        PrCustomerAddressLabel.Text = "Pr Customer Address:"
        '
        'PrJobLocationLabel
        '
        PrJobLocationLabel.AutoSize = True
        PrJobLocationLabel.Location = New System.Drawing.Point(19, 194)
        PrJobLocationLabel.Name = "PrJobLocationLabel"
        PrJobLocationLabel.Size = New System.Drawing.Size(84, 13)
        PrJobLocationLabel.TabIndex = 12
        PrJobLocationLabel.Text = "Pr Job Location:"
        '
        'PrStartDateLabel
        '
        PrStartDateLabel.AutoSize = True
        PrStartDateLabel.Location = New System.Drawing.Point(19, 220)
        PrStartDateLabel.Name = "PrStartDateLabel"
        PrStartDateLabel.Size = New System.Drawing.Size(71, 13)
        PrStartDateLabel.TabIndex = 14
        PrStartDateLabel.Text = "Pr Start Date:"
        '
        'PrEndDateLabel
        '
        PrEndDateLabel.AutoSize = True
        PrEndDateLabel.Location = New System.Drawing.Point(19, 246)
        PrEndDateLabel.Name = "PrEndDateLabel"
        PrEndDateLabel.Size = New System.Drawing.Size(68, 13)
        PrEndDateLabel.TabIndex = 16
        PrEndDateLabel.Text = "Pr End Date:"
        '
        'PrReferanceLabel
        '
        PrReferanceLabel.AutoSize = True
        PrReferanceLabel.Location = New System.Drawing.Point(19, 272)
        PrReferanceLabel.Name = "PrReferanceLabel"
        PrReferanceLabel.Size = New System.Drawing.Size(73, 13)
        PrReferanceLabel.TabIndex = 18
        PrReferanceLabel.Text = "Pr Referance:"
        '
        'PrSupervisorLabel
        '
        PrSupervisorLabel.AutoSize = True
        PrSupervisorLabel.Location = New System.Drawing.Point(19, 298)
        PrSupervisorLabel.Name = "PrSupervisorLabel"
        PrSupervisorLabel.Size = New System.Drawing.Size(73, 13)
        PrSupervisorLabel.TabIndex = 20
        PrSupervisorLabel.Text = "Pr Supervisor:"
        '
        'PrAssignedPersonLabel
        '
        PrAssignedPersonLabel.AutoSize = True
        PrAssignedPersonLabel.Location = New System.Drawing.Point(19, 324)
        PrAssignedPersonLabel.Name = "PrAssignedPersonLabel"
        PrAssignedPersonLabel.Size = New System.Drawing.Size(102, 13)
        PrAssignedPersonLabel.TabIndex = 22
        PrAssignedPersonLabel.Text = "Pr Assigned Person:"
        '
        'PrEstAmtLabel
        '
        PrEstAmtLabel.AutoSize = True
        PrEstAmtLabel.Location = New System.Drawing.Point(245, 86)
        PrEstAmtLabel.Name = "PrEstAmtLabel"
        PrEstAmtLabel.Size = New System.Drawing.Size(59, 13)
        PrEstAmtLabel.TabIndex = 24
        PrEstAmtLabel.Text = "Pr Est Amt:"
        '
        'PrNotesLabel
        '
        PrNotesLabel.AutoSize = True
        PrNotesLabel.Location = New System.Drawing.Point(245, 112)
        PrNotesLabel.Name = "PrNotesLabel"
        PrNotesLabel.Size = New System.Drawing.Size(51, 13)
        PrNotesLabel.TabIndex = 26
        PrNotesLabel.Text = "Pr Notes:"
        '
        'PrCustom1Label
        '
        PrCustom1Label.AutoSize = True
        PrCustom1Label.Location = New System.Drawing.Point(245, 138)
        PrCustom1Label.Name = "PrCustom1Label"
        PrCustom1Label.Size = New System.Drawing.Size(64, 13)
        PrCustom1Label.TabIndex = 28
        PrCustom1Label.Text = "Pr Custom1:"
        '
        'PrCustom2Label
        '
        PrCustom2Label.AutoSize = True
        PrCustom2Label.Location = New System.Drawing.Point(245, 164)
        PrCustom2Label.Name = "PrCustom2Label"
        PrCustom2Label.Size = New System.Drawing.Size(64, 13)
        PrCustom2Label.TabIndex = 30
        PrCustom2Label.Text = "Pr Custom2:"
        '
        'PrCustom3Label
        '
        PrCustom3Label.AutoSize = True
        PrCustom3Label.Location = New System.Drawing.Point(245, 190)
        PrCustom3Label.Name = "PrCustom3Label"
        PrCustom3Label.Size = New System.Drawing.Size(64, 13)
        PrCustom3Label.TabIndex = 32
        PrCustom3Label.Text = "Pr Custom3:"
        '
        'PrCustom4Label
        '
        PrCustom4Label.AutoSize = True
        PrCustom4Label.Location = New System.Drawing.Point(245, 216)
        PrCustom4Label.Name = "PrCustom4Label"
        PrCustom4Label.Size = New System.Drawing.Size(64, 13)
        PrCustom4Label.TabIndex = 34
        PrCustom4Label.Text = "Pr Custom4:"
        '
        'PrCustom5Label
        '
        PrCustom5Label.AutoSize = True
        PrCustom5Label.Location = New System.Drawing.Point(245, 242)
        PrCustom5Label.Name = "PrCustom5Label"
        PrCustom5Label.Size = New System.Drawing.Size(64, 13)
        PrCustom5Label.TabIndex = 36
        PrCustom5Label.Text = "Pr Custom5:"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(772, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 33)
        Me.Button4.TabIndex = 413
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(862, 33)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  New Project"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SaveAndClose
        '
        Me.SaveAndClose.BackColor = System.Drawing.Color.DarkSlateGray
        Me.SaveAndClose.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveAndClose.FlatAppearance.BorderSize = 0
        Me.SaveAndClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveAndClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveAndClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveAndClose.ForeColor = System.Drawing.Color.White
        Me.SaveAndClose.Location = New System.Drawing.Point(227, 511)
        Me.SaveAndClose.Name = "SaveAndClose"
        Me.SaveAndClose.Size = New System.Drawing.Size(198, 31)
        Me.SaveAndClose.TabIndex = 18
        Me.SaveAndClose.Text = "Save And Close"
        Me.SaveAndClose.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1207, 186)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 20)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(862, 560)
        Me.ShapeContainer1.TabIndex = 416
        Me.ShapeContainer1.TabStop = False
        '
        'ProjectNoTxt
        '
        Me.ProjectNoTxt.Enabled = False
        Me.ProjectNoTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ProjectNoTxt.Location = New System.Drawing.Point(149, 76)
        Me.ProjectNoTxt.Name = "ProjectNoTxt"
        Me.ProjectNoTxt.Size = New System.Drawing.Size(273, 22)
        Me.ProjectNoTxt.TabIndex = 0
        '
        'serialnumberlbl
        '
        Me.serialnumberlbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.serialnumberlbl.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.serialnumberlbl.FlatAppearance.BorderSize = 0
        Me.serialnumberlbl.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.serialnumberlbl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.serialnumberlbl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.serialnumberlbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.serialnumberlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.serialnumberlbl.ForeColor = System.Drawing.Color.White
        Me.serialnumberlbl.Location = New System.Drawing.Point(21, 76)
        Me.serialnumberlbl.Name = "serialnumberlbl"
        Me.serialnumberlbl.Size = New System.Drawing.Size(128, 22)
        Me.serialnumberlbl.TabIndex = 440
        Me.serialnumberlbl.Text = "WIP Number"
        Me.serialnumberlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.serialnumberlbl.UseVisualStyleBackColor = False
        '
        'noteslbl
        '
        Me.noteslbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.noteslbl.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.noteslbl.FlatAppearance.BorderSize = 0
        Me.noteslbl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.noteslbl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.noteslbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.noteslbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noteslbl.ForeColor = System.Drawing.Color.White
        Me.noteslbl.Location = New System.Drawing.Point(440, 205)
        Me.noteslbl.Name = "noteslbl"
        Me.noteslbl.Size = New System.Drawing.Size(401, 22)
        Me.noteslbl.TabIndex = 438
        Me.noteslbl.Text = "Notes"
        Me.noteslbl.UseVisualStyleBackColor = False
        '
        'ProjectDescripTxt
        '
        Me.ProjectDescripTxt.BackColor = System.Drawing.Color.White
        Me.ProjectDescripTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectDescripTxt.Location = New System.Drawing.Point(440, 227)
        Me.ProjectDescripTxt.Multiline = True
        Me.ProjectDescripTxt.Name = "ProjectDescripTxt"
        Me.ProjectDescripTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ProjectDescripTxt.Size = New System.Drawing.Size(401, 243)
        Me.ProjectDescripTxt.TabIndex = 16
        '
        'supervisorlbl
        '
        Me.supervisorlbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.supervisorlbl.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.supervisorlbl.FlatAppearance.BorderSize = 0
        Me.supervisorlbl.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.supervisorlbl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.supervisorlbl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.supervisorlbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.supervisorlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.supervisorlbl.ForeColor = System.Drawing.Color.White
        Me.supervisorlbl.Location = New System.Drawing.Point(21, 392)
        Me.supervisorlbl.Name = "supervisorlbl"
        Me.supervisorlbl.Size = New System.Drawing.Size(128, 22)
        Me.supervisorlbl.TabIndex = 436
        Me.supervisorlbl.Text = "Supervisor"
        Me.supervisorlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.supervisorlbl.UseVisualStyleBackColor = False
        '
        'SupervoicerTxt
        '
        Me.SupervoicerTxt.BackColor = System.Drawing.Color.White
        Me.SupervoicerTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupervoicerTxt.Location = New System.Drawing.Point(149, 392)
        Me.SupervoicerTxt.Name = "SupervoicerTxt"
        Me.SupervoicerTxt.Size = New System.Drawing.Size(273, 22)
        Me.SupervoicerTxt.TabIndex = 100
        '
        'referancelbl
        '
        Me.referancelbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.referancelbl.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.referancelbl.FlatAppearance.BorderSize = 0
        Me.referancelbl.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.referancelbl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.referancelbl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.referancelbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.referancelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.referancelbl.ForeColor = System.Drawing.Color.White
        Me.referancelbl.Location = New System.Drawing.Point(21, 364)
        Me.referancelbl.Name = "referancelbl"
        Me.referancelbl.Size = New System.Drawing.Size(128, 22)
        Me.referancelbl.TabIndex = 434
        Me.referancelbl.Text = "Reference"
        Me.referancelbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.referancelbl.UseVisualStyleBackColor = False
        '
        'ProjectRefTxt
        '
        Me.ProjectRefTxt.BackColor = System.Drawing.Color.White
        Me.ProjectRefTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectRefTxt.Location = New System.Drawing.Point(149, 364)
        Me.ProjectRefTxt.Name = "ProjectRefTxt"
        Me.ProjectRefTxt.Size = New System.Drawing.Size(273, 22)
        Me.ProjectRefTxt.TabIndex = 7
        '
        'estemtlbl
        '
        Me.estemtlbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.estemtlbl.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.estemtlbl.FlatAppearance.BorderSize = 0
        Me.estemtlbl.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.estemtlbl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.estemtlbl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.estemtlbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.estemtlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.estemtlbl.ForeColor = System.Drawing.Color.White
        Me.estemtlbl.Location = New System.Drawing.Point(21, 448)
        Me.estemtlbl.Name = "estemtlbl"
        Me.estemtlbl.Size = New System.Drawing.Size(128, 22)
        Me.estemtlbl.TabIndex = 432
        Me.estemtlbl.Text = "Estimated Amount"
        Me.estemtlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.estemtlbl.UseVisualStyleBackColor = False
        '
        'EstimatedAmtTxt
        '
        Me.EstimatedAmtTxt.BackColor = System.Drawing.Color.White
        Me.EstimatedAmtTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstimatedAmtTxt.Location = New System.Drawing.Point(149, 448)
        Me.EstimatedAmtTxt.Name = "EstimatedAmtTxt"
        Me.EstimatedAmtTxt.Size = New System.Drawing.Size(273, 22)
        Me.EstimatedAmtTxt.TabIndex = 10
        '
        'enddatelbl
        '
        Me.enddatelbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.enddatelbl.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.enddatelbl.FlatAppearance.BorderSize = 0
        Me.enddatelbl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.enddatelbl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.enddatelbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.enddatelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.enddatelbl.ForeColor = System.Drawing.Color.White
        Me.enddatelbl.Location = New System.Drawing.Point(230, 336)
        Me.enddatelbl.Name = "enddatelbl"
        Me.enddatelbl.Size = New System.Drawing.Size(84, 22)
        Me.enddatelbl.TabIndex = 430
        Me.enddatelbl.Text = "Est End Date"
        Me.enddatelbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.enddatelbl.UseVisualStyleBackColor = False
        '
        'EndDtTxt
        '
        Me.EndDtTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.EndDtTxt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDtTxt.Location = New System.Drawing.Point(313, 336)
        Me.EndDtTxt.Name = "EndDtTxt"
        Me.EndDtTxt.Size = New System.Drawing.Size(109, 22)
        Me.EndDtTxt.TabIndex = 6
        '
        'startdatelbl
        '
        Me.startdatelbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.startdatelbl.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.startdatelbl.FlatAppearance.BorderSize = 0
        Me.startdatelbl.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.startdatelbl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.startdatelbl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.startdatelbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.startdatelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.startdatelbl.ForeColor = System.Drawing.Color.White
        Me.startdatelbl.Location = New System.Drawing.Point(21, 336)
        Me.startdatelbl.Name = "startdatelbl"
        Me.startdatelbl.Size = New System.Drawing.Size(84, 22)
        Me.startdatelbl.TabIndex = 428
        Me.startdatelbl.Text = "Start Date"
        Me.startdatelbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.startdatelbl.UseVisualStyleBackColor = False
        '
        'StartDtTxt
        '
        Me.StartDtTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.StartDtTxt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDtTxt.Location = New System.Drawing.Point(105, 336)
        Me.StartDtTxt.Name = "StartDtTxt"
        Me.StartDtTxt.Size = New System.Drawing.Size(109, 22)
        Me.StartDtTxt.TabIndex = 5
        '
        'joblocationlbl
        '
        Me.joblocationlbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.joblocationlbl.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.joblocationlbl.FlatAppearance.BorderSize = 0
        Me.joblocationlbl.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.joblocationlbl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.joblocationlbl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.joblocationlbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.joblocationlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.joblocationlbl.ForeColor = System.Drawing.Color.White
        Me.joblocationlbl.Location = New System.Drawing.Point(21, 276)
        Me.joblocationlbl.Name = "joblocationlbl"
        Me.joblocationlbl.Size = New System.Drawing.Size(128, 54)
        Me.joblocationlbl.TabIndex = 426
        Me.joblocationlbl.Text = "Job Location"
        Me.joblocationlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.joblocationlbl.UseVisualStyleBackColor = False
        '
        'ProjectLocationTxt
        '
        Me.ProjectLocationTxt.BackColor = System.Drawing.Color.White
        Me.ProjectLocationTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectLocationTxt.Location = New System.Drawing.Point(149, 276)
        Me.ProjectLocationTxt.Multiline = True
        Me.ProjectLocationTxt.Name = "ProjectLocationTxt"
        Me.ProjectLocationTxt.Size = New System.Drawing.Size(273, 54)
        Me.ProjectLocationTxt.TabIndex = 4
        '
        'customercontactlbl
        '
        Me.customercontactlbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.customercontactlbl.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.customercontactlbl.FlatAppearance.BorderSize = 0
        Me.customercontactlbl.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.customercontactlbl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.customercontactlbl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.customercontactlbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customercontactlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customercontactlbl.ForeColor = System.Drawing.Color.White
        Me.customercontactlbl.Location = New System.Drawing.Point(21, 188)
        Me.customercontactlbl.Name = "customercontactlbl"
        Me.customercontactlbl.Size = New System.Drawing.Size(128, 22)
        Me.customercontactlbl.TabIndex = 424
        Me.customercontactlbl.Text = "Customer Contact No"
        Me.customercontactlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.customercontactlbl.UseVisualStyleBackColor = False
        '
        'CustomerContactTxt
        '
        Me.CustomerContactTxt.BackColor = System.Drawing.Color.White
        Me.CustomerContactTxt.Enabled = False
        Me.CustomerContactTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerContactTxt.Location = New System.Drawing.Point(149, 188)
        Me.CustomerContactTxt.Name = "CustomerContactTxt"
        Me.CustomerContactTxt.Size = New System.Drawing.Size(273, 22)
        Me.CustomerContactTxt.TabIndex = 4
        '
        'cusaddresslbl
        '
        Me.cusaddresslbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.cusaddresslbl.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.cusaddresslbl.FlatAppearance.BorderSize = 0
        Me.cusaddresslbl.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.cusaddresslbl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.cusaddresslbl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.cusaddresslbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cusaddresslbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cusaddresslbl.ForeColor = System.Drawing.Color.White
        Me.cusaddresslbl.Location = New System.Drawing.Point(21, 216)
        Me.cusaddresslbl.Name = "cusaddresslbl"
        Me.cusaddresslbl.Size = New System.Drawing.Size(128, 54)
        Me.cusaddresslbl.TabIndex = 422
        Me.cusaddresslbl.Text = "Customer Address"
        Me.cusaddresslbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cusaddresslbl.UseVisualStyleBackColor = False
        '
        'CustomerAddress
        '
        Me.CustomerAddress.BackColor = System.Drawing.Color.White
        Me.CustomerAddress.Enabled = False
        Me.CustomerAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerAddress.Location = New System.Drawing.Point(149, 216)
        Me.CustomerAddress.Multiline = True
        Me.CustomerAddress.Name = "CustomerAddress"
        Me.CustomerAddress.Size = New System.Drawing.Size(273, 54)
        Me.CustomerAddress.TabIndex = 5
        '
        'customernamelbl
        '
        Me.customernamelbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.customernamelbl.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.customernamelbl.FlatAppearance.BorderSize = 0
        Me.customernamelbl.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.customernamelbl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.customernamelbl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.customernamelbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.customernamelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customernamelbl.ForeColor = System.Drawing.Color.White
        Me.customernamelbl.Location = New System.Drawing.Point(21, 160)
        Me.customernamelbl.Name = "customernamelbl"
        Me.customernamelbl.Size = New System.Drawing.Size(128, 22)
        Me.customernamelbl.TabIndex = 420
        Me.customernamelbl.Text = "Customer Name"
        Me.customernamelbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.customernamelbl.UseVisualStyleBackColor = False
        '
        'CustomerNameTxt
        '
        Me.CustomerNameTxt.BackColor = System.Drawing.Color.White
        Me.CustomerNameTxt.Enabled = False
        Me.CustomerNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameTxt.Location = New System.Drawing.Point(149, 160)
        Me.CustomerNameTxt.Name = "CustomerNameTxt"
        Me.CustomerNameTxt.Size = New System.Drawing.Size(273, 22)
        Me.CustomerNameTxt.TabIndex = 3
        '
        'descriptionlbl
        '
        Me.descriptionlbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.descriptionlbl.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.descriptionlbl.FlatAppearance.BorderSize = 0
        Me.descriptionlbl.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.descriptionlbl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.descriptionlbl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.descriptionlbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.descriptionlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.descriptionlbl.ForeColor = System.Drawing.Color.White
        Me.descriptionlbl.Location = New System.Drawing.Point(21, 132)
        Me.descriptionlbl.Name = "descriptionlbl"
        Me.descriptionlbl.Size = New System.Drawing.Size(128, 22)
        Me.descriptionlbl.TabIndex = 418
        Me.descriptionlbl.Text = "Description"
        Me.descriptionlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.descriptionlbl.UseVisualStyleBackColor = False
        '
        'ProjectNameTxt
        '
        Me.ProjectNameTxt.BackColor = System.Drawing.Color.White
        Me.ProjectNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameTxt.Location = New System.Drawing.Point(149, 132)
        Me.ProjectNameTxt.Name = "ProjectNameTxt"
        Me.ProjectNameTxt.Size = New System.Drawing.Size(273, 22)
        Me.ProjectNameTxt.TabIndex = 2
        '
        'VoucherSettingTBLBindingNavigator
        '
        Me.VoucherSettingTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.VoucherSettingTBLBindingNavigator.BindingSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherSettingTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VoucherSettingTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.VoucherSettingTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.VoucherSettingTBLBindingNavigatorSaveItem})
        Me.VoucherSettingTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VoucherSettingTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VoucherSettingTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VoucherSettingTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VoucherSettingTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VoucherSettingTBLBindingNavigator.Name = "VoucherSettingTBLBindingNavigator"
        Me.VoucherSettingTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.VoucherSettingTBLBindingNavigator.Size = New System.Drawing.Size(882, 25)
        Me.VoucherSettingTBLBindingNavigator.TabIndex = 443
        Me.VoucherSettingTBLBindingNavigator.Text = "BindingNavigator1"
        Me.VoucherSettingTBLBindingNavigator.Visible = False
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
        'VoucherSettingTBLBindingSource
        '
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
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
        'VoucherSettingTBLBindingNavigatorSaveItem
        '
        Me.VoucherSettingTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("VoucherSettingTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Name = "VoucherSettingTBLBindingNavigatorSaveItem"
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.VoucherSettingTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'LastINVNoTextBox
        '
        Me.LastINVNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VoucherSettingTBLBindingSource, "LastINVNo", True))
        Me.LastINVNoTextBox.Enabled = False
        Me.LastINVNoTextBox.Location = New System.Drawing.Point(1196, 102)
        Me.LastINVNoTextBox.Name = "LastINVNoTextBox"
        Me.LastINVNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LastINVNoTextBox.TabIndex = 500
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(121, 487)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(649, 13)
        Me.Label1.TabIndex = 451
        Me.Label1.Text = "___________________________________________________________________________________________________________"
        '
        'assignedpersonlbl
        '
        Me.assignedpersonlbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.assignedpersonlbl.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.assignedpersonlbl.FlatAppearance.BorderSize = 0
        Me.assignedpersonlbl.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.assignedpersonlbl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.assignedpersonlbl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.assignedpersonlbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.assignedpersonlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.assignedpersonlbl.ForeColor = System.Drawing.Color.White
        Me.assignedpersonlbl.Location = New System.Drawing.Point(21, 420)
        Me.assignedpersonlbl.Name = "assignedpersonlbl"
        Me.assignedpersonlbl.Size = New System.Drawing.Size(128, 22)
        Me.assignedpersonlbl.TabIndex = 453
        Me.assignedpersonlbl.Text = "Assigned Persons"
        Me.assignedpersonlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.assignedpersonlbl.UseVisualStyleBackColor = False
        '
        'AssignedPersTxt
        '
        Me.AssignedPersTxt.BackColor = System.Drawing.Color.White
        Me.AssignedPersTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignedPersTxt.Location = New System.Drawing.Point(149, 420)
        Me.AssignedPersTxt.Name = "AssignedPersTxt"
        Me.AssignedPersTxt.Size = New System.Drawing.Size(273, 22)
        Me.AssignedPersTxt.TabIndex = 110
        '
        'saveandprintbtn
        '
        Me.saveandprintbtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.saveandprintbtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.saveandprintbtn.FlatAppearance.BorderSize = 0
        Me.saveandprintbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.saveandprintbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.saveandprintbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveandprintbtn.ForeColor = System.Drawing.Color.White
        Me.saveandprintbtn.Location = New System.Drawing.Point(431, 511)
        Me.saveandprintbtn.Name = "saveandprintbtn"
        Me.saveandprintbtn.Size = New System.Drawing.Size(198, 31)
        Me.saveandprintbtn.TabIndex = 17
        Me.saveandprintbtn.Text = "Save And Print"
        Me.saveandprintbtn.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(384, 164)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(37, 13)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Select"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.White
        Me.LinkLabel2.Location = New System.Drawing.Point(384, 397)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(37, 13)
        Me.LinkLabel2.TabIndex = 8
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Select"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.BackColor = System.Drawing.Color.White
        Me.LinkLabel3.Location = New System.Drawing.Point(384, 425)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(37, 13)
        Me.LinkLabel3.TabIndex = 9
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Select"
        '
        'DescriptionTxt
        '
        Me.DescriptionTxt.Enabled = False
        Me.DescriptionTxt.Location = New System.Drawing.Point(1196, 124)
        Me.DescriptionTxt.Name = "DescriptionTxt"
        Me.DescriptionTxt.Size = New System.Drawing.Size(207, 20)
        Me.DescriptionTxt.TabIndex = 460
        '
        'datedefrtxt
        '
        Me.datedefrtxt.Enabled = False
        Me.datedefrtxt.Location = New System.Drawing.Point(1196, 150)
        Me.datedefrtxt.Name = "datedefrtxt"
        Me.datedefrtxt.Size = New System.Drawing.Size(207, 20)
        Me.datedefrtxt.TabIndex = 462
        '
        'VoucherSettingTBLTableAdapter
        '
        Me.VoucherSettingTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Me.VoucherSettingTBLTableAdapter
        Me.TableAdapterManager.WIPCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'ProjectItemHeadBindingSource
        '
        Me.ProjectItemHeadBindingSource.DataMember = "ProjectItemHead"
        Me.ProjectItemHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ProjectItemHeadTableAdapter
        '
        Me.ProjectItemHeadTableAdapter.ClearBeforeFill = True
        '
        'ProjectItemHeadDataGridView
        '
        Me.ProjectItemHeadDataGridView.AllowUserToAddRows = False
        Me.ProjectItemHeadDataGridView.AllowUserToDeleteRows = False
        Me.ProjectItemHeadDataGridView.AutoGenerateColumns = False
        Me.ProjectItemHeadDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ProjectItemHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ProjectItemHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProjectItemHeadDataGridView.ColumnHeadersVisible = False
        Me.ProjectItemHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.ProjectItemHeadDataGridView.DataSource = Me.ProjectItemHeadBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ProjectItemHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.ProjectItemHeadDataGridView.Location = New System.Drawing.Point(149, 160)
        Me.ProjectItemHeadDataGridView.Name = "ProjectItemHeadDataGridView"
        Me.ProjectItemHeadDataGridView.ReadOnly = True
        Me.ProjectItemHeadDataGridView.RowHeadersVisible = False
        Me.ProjectItemHeadDataGridView.Size = New System.Drawing.Size(273, 110)
        Me.ProjectItemHeadDataGridView.TabIndex = 7000
        Me.ProjectItemHeadDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ProjectDescription"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ProjectDescription"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 240
        '
        'ProjectDaysTextBox
        '
        Me.ProjectDaysTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectItemHeadBindingSource, "ProjectDays", True))
        Me.ProjectDaysTextBox.Enabled = False
        Me.ProjectDaysTextBox.Location = New System.Drawing.Point(1068, 116)
        Me.ProjectDaysTextBox.Name = "ProjectDaysTextBox"
        Me.ProjectDaysTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProjectDaysTextBox.TabIndex = 700
        '
        'ProjectSupervisorTextBox
        '
        Me.ProjectSupervisorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectItemHeadBindingSource, "ProjectSupervisor", True))
        Me.ProjectSupervisorTextBox.Enabled = False
        Me.ProjectSupervisorTextBox.Location = New System.Drawing.Point(1068, 153)
        Me.ProjectSupervisorTextBox.Name = "ProjectSupervisorTextBox"
        Me.ProjectSupervisorTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProjectSupervisorTextBox.TabIndex = 350
        '
        'ProjectAssignedPersonsTextBox
        '
        Me.ProjectAssignedPersonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectItemHeadBindingSource, "ProjectAssignedPersons", True))
        Me.ProjectAssignedPersonsTextBox.Enabled = False
        Me.ProjectAssignedPersonsTextBox.Location = New System.Drawing.Point(1068, 179)
        Me.ProjectAssignedPersonsTextBox.Name = "ProjectAssignedPersonsTextBox"
        Me.ProjectAssignedPersonsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProjectAssignedPersonsTextBox.TabIndex = 265
        '
        'ProjectEstimatedAmtTextBox
        '
        Me.ProjectEstimatedAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectItemHeadBindingSource, "ProjectEstimatedAmt", True))
        Me.ProjectEstimatedAmtTextBox.Enabled = False
        Me.ProjectEstimatedAmtTextBox.Location = New System.Drawing.Point(1068, 205)
        Me.ProjectEstimatedAmtTextBox.Name = "ProjectEstimatedAmtTextBox"
        Me.ProjectEstimatedAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProjectEstimatedAmtTextBox.TabIndex = 500
        '
        'ProjectNotesTextBox
        '
        Me.ProjectNotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectItemHeadBindingSource, "ProjectNotes", True))
        Me.ProjectNotesTextBox.Enabled = False
        Me.ProjectNotesTextBox.Location = New System.Drawing.Point(1068, 231)
        Me.ProjectNotesTextBox.Multiline = True
        Me.ProjectNotesTextBox.Name = "ProjectNotesTextBox"
        Me.ProjectNotesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProjectNotesTextBox.TabIndex = 500
        '
        'ProjectDescriptionTextBox
        '
        Me.ProjectDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectItemHeadBindingSource, "ProjectDescription", True))
        Me.ProjectDescriptionTextBox.Location = New System.Drawing.Point(1068, 80)
        Me.ProjectDescriptionTextBox.Name = "ProjectDescriptionTextBox"
        Me.ProjectDescriptionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProjectDescriptionTextBox.TabIndex = 800
        '
        'Custom1LBL
        '
        Me.Custom1LBL.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom1LBL.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Custom1LBL.FlatAppearance.BorderSize = 0
        Me.Custom1LBL.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom1LBL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom1LBL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom1LBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom1LBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom1LBL.ForeColor = System.Drawing.Color.White
        Me.Custom1LBL.Location = New System.Drawing.Point(440, 49)
        Me.Custom1LBL.Name = "Custom1LBL"
        Me.Custom1LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom1LBL.TabIndex = 502
        Me.Custom1LBL.Text = "Custom 01"
        Me.Custom1LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom1LBL.UseVisualStyleBackColor = False
        '
        'Custom1Txt
        '
        Me.Custom1Txt.BackColor = System.Drawing.Color.White
        Me.Custom1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom1Txt.Location = New System.Drawing.Point(568, 49)
        Me.Custom1Txt.Name = "Custom1Txt"
        Me.Custom1Txt.Size = New System.Drawing.Size(273, 22)
        Me.Custom1Txt.TabIndex = 11
        '
        'Custom2LBL
        '
        Me.Custom2LBL.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom2LBL.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Custom2LBL.FlatAppearance.BorderSize = 0
        Me.Custom2LBL.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom2LBL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom2LBL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom2LBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom2LBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom2LBL.ForeColor = System.Drawing.Color.White
        Me.Custom2LBL.Location = New System.Drawing.Point(440, 77)
        Me.Custom2LBL.Name = "Custom2LBL"
        Me.Custom2LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom2LBL.TabIndex = 504
        Me.Custom2LBL.Text = "Custom 02"
        Me.Custom2LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom2LBL.UseVisualStyleBackColor = False
        '
        'Custom2Txt
        '
        Me.Custom2Txt.BackColor = System.Drawing.Color.White
        Me.Custom2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom2Txt.Location = New System.Drawing.Point(568, 77)
        Me.Custom2Txt.Name = "Custom2Txt"
        Me.Custom2Txt.Size = New System.Drawing.Size(273, 22)
        Me.Custom2Txt.TabIndex = 12
        '
        'Custom3LBL
        '
        Me.Custom3LBL.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom3LBL.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Custom3LBL.FlatAppearance.BorderSize = 0
        Me.Custom3LBL.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom3LBL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom3LBL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom3LBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom3LBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom3LBL.ForeColor = System.Drawing.Color.White
        Me.Custom3LBL.Location = New System.Drawing.Point(440, 105)
        Me.Custom3LBL.Name = "Custom3LBL"
        Me.Custom3LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom3LBL.TabIndex = 506
        Me.Custom3LBL.Text = "Custom 03"
        Me.Custom3LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom3LBL.UseVisualStyleBackColor = False
        '
        'Custom3Txt
        '
        Me.Custom3Txt.BackColor = System.Drawing.Color.White
        Me.Custom3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom3Txt.Location = New System.Drawing.Point(568, 105)
        Me.Custom3Txt.Name = "Custom3Txt"
        Me.Custom3Txt.Size = New System.Drawing.Size(273, 22)
        Me.Custom3Txt.TabIndex = 13
        '
        'Custom5LBL
        '
        Me.Custom5LBL.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom5LBL.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Custom5LBL.FlatAppearance.BorderSize = 0
        Me.Custom5LBL.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom5LBL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom5LBL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom5LBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom5LBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom5LBL.ForeColor = System.Drawing.Color.White
        Me.Custom5LBL.Location = New System.Drawing.Point(440, 161)
        Me.Custom5LBL.Name = "Custom5LBL"
        Me.Custom5LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom5LBL.TabIndex = 510
        Me.Custom5LBL.Text = "Custom 05"
        Me.Custom5LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom5LBL.UseVisualStyleBackColor = False
        '
        'Custom5Txt
        '
        Me.Custom5Txt.BackColor = System.Drawing.Color.White
        Me.Custom5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom5Txt.Location = New System.Drawing.Point(568, 161)
        Me.Custom5Txt.Name = "Custom5Txt"
        Me.Custom5Txt.Size = New System.Drawing.Size(273, 22)
        Me.Custom5Txt.TabIndex = 15
        '
        'Custom4LBL
        '
        Me.Custom4LBL.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom4LBL.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Custom4LBL.FlatAppearance.BorderSize = 0
        Me.Custom4LBL.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom4LBL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom4LBL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom4LBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom4LBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom4LBL.ForeColor = System.Drawing.Color.White
        Me.Custom4LBL.Location = New System.Drawing.Point(440, 133)
        Me.Custom4LBL.Name = "Custom4LBL"
        Me.Custom4LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom4LBL.TabIndex = 508
        Me.Custom4LBL.Text = "Custom 04"
        Me.Custom4LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom4LBL.UseVisualStyleBackColor = False
        '
        'Custom4Txt
        '
        Me.Custom4Txt.BackColor = System.Drawing.Color.White
        Me.Custom4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom4Txt.Location = New System.Drawing.Point(568, 133)
        Me.Custom4Txt.Name = "Custom4Txt"
        Me.Custom4Txt.Size = New System.Drawing.Size(273, 22)
        Me.Custom4Txt.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1119, 470)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 512
        Me.Label3.Text = "882, 662"
        '
        'ProjectLabelsTBLBindingSource
        '
        Me.ProjectLabelsTBLBindingSource.DataMember = "ProjectLabelsTBL"
        Me.ProjectLabelsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ProjectLabelsTBLTableAdapter
        '
        Me.ProjectLabelsTBLTableAdapter.ClearBeforeFill = True
        '
        'PrCsIDTextBox
        '
        Me.PrCsIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCsID", True))
        Me.PrCsIDTextBox.Location = New System.Drawing.Point(133, 35)
        Me.PrCsIDTextBox.Name = "PrCsIDTextBox"
        Me.PrCsIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCsIDTextBox.TabIndex = 500
        '
        'PrSerialNumberTextBox
        '
        Me.PrSerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrSerialNumber", True))
        Me.PrSerialNumberTextBox.Location = New System.Drawing.Point(133, 61)
        Me.PrSerialNumberTextBox.Name = "PrSerialNumberTextBox"
        Me.PrSerialNumberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrSerialNumberTextBox.TabIndex = 500
        '
        'PrDescriptionTextBox
        '
        Me.PrDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrDescription", True))
        Me.PrDescriptionTextBox.Location = New System.Drawing.Point(133, 87)
        Me.PrDescriptionTextBox.Name = "PrDescriptionTextBox"
        Me.PrDescriptionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrDescriptionTextBox.TabIndex = 500
        '
        'PrCustomerNameTextBox
        '
        Me.PrCustomerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustomerName", True))
        Me.PrCustomerNameTextBox.Location = New System.Drawing.Point(133, 113)
        Me.PrCustomerNameTextBox.Name = "PrCustomerNameTextBox"
        Me.PrCustomerNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustomerNameTextBox.TabIndex = 500
        '
        'PrCustomerContactTextBox
        '
        Me.PrCustomerContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustomerContact", True))
        Me.PrCustomerContactTextBox.Location = New System.Drawing.Point(133, 139)
        Me.PrCustomerContactTextBox.Name = "PrCustomerContactTextBox"
        Me.PrCustomerContactTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustomerContactTextBox.TabIndex = 500
        '
        'PrCustomerAddressTextBox
        '
        Me.PrCustomerAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustomerAddress", True))
        Me.PrCustomerAddressTextBox.Location = New System.Drawing.Point(133, 165)
        Me.PrCustomerAddressTextBox.Name = "PrCustomerAddressTextBox"
        Me.PrCustomerAddressTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustomerAddressTextBox.TabIndex = 500
        '
        'PrJobLocationTextBox
        '
        Me.PrJobLocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrJobLocation", True))
        Me.PrJobLocationTextBox.Location = New System.Drawing.Point(133, 191)
        Me.PrJobLocationTextBox.Name = "PrJobLocationTextBox"
        Me.PrJobLocationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrJobLocationTextBox.TabIndex = 500
        '
        'PrStartDateTextBox
        '
        Me.PrStartDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrStartDate", True))
        Me.PrStartDateTextBox.Location = New System.Drawing.Point(133, 217)
        Me.PrStartDateTextBox.Name = "PrStartDateTextBox"
        Me.PrStartDateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrStartDateTextBox.TabIndex = 500
        '
        'PrEndDateTextBox
        '
        Me.PrEndDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrEndDate", True))
        Me.PrEndDateTextBox.Location = New System.Drawing.Point(133, 243)
        Me.PrEndDateTextBox.Name = "PrEndDateTextBox"
        Me.PrEndDateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrEndDateTextBox.TabIndex = 500
        '
        'PrReferanceTextBox
        '
        Me.PrReferanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrReferance", True))
        Me.PrReferanceTextBox.Location = New System.Drawing.Point(133, 269)
        Me.PrReferanceTextBox.Name = "PrReferanceTextBox"
        Me.PrReferanceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrReferanceTextBox.TabIndex = 500
        '
        'PrSupervisorTextBox
        '
        Me.PrSupervisorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrSupervisor", True))
        Me.PrSupervisorTextBox.Location = New System.Drawing.Point(133, 295)
        Me.PrSupervisorTextBox.Name = "PrSupervisorTextBox"
        Me.PrSupervisorTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrSupervisorTextBox.TabIndex = 500
        '
        'PrAssignedPersonTextBox
        '
        Me.PrAssignedPersonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrAssignedPerson", True))
        Me.PrAssignedPersonTextBox.Location = New System.Drawing.Point(133, 321)
        Me.PrAssignedPersonTextBox.Name = "PrAssignedPersonTextBox"
        Me.PrAssignedPersonTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrAssignedPersonTextBox.TabIndex = 500
        '
        'PrEstAmtTextBox
        '
        Me.PrEstAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrEstAmt", True))
        Me.PrEstAmtTextBox.Location = New System.Drawing.Point(359, 83)
        Me.PrEstAmtTextBox.Name = "PrEstAmtTextBox"
        Me.PrEstAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrEstAmtTextBox.TabIndex = 500
        '
        'PrNotesTextBox
        '
        Me.PrNotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrNotes", True))
        Me.PrNotesTextBox.Location = New System.Drawing.Point(359, 109)
        Me.PrNotesTextBox.Name = "PrNotesTextBox"
        Me.PrNotesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrNotesTextBox.TabIndex = 500
        '
        'PrCustom1TextBox
        '
        Me.PrCustom1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom1", True))
        Me.PrCustom1TextBox.Location = New System.Drawing.Point(359, 135)
        Me.PrCustom1TextBox.Name = "PrCustom1TextBox"
        Me.PrCustom1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustom1TextBox.TabIndex = 500
        '
        'PrCustom2TextBox
        '
        Me.PrCustom2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom2", True))
        Me.PrCustom2TextBox.Location = New System.Drawing.Point(359, 161)
        Me.PrCustom2TextBox.Name = "PrCustom2TextBox"
        Me.PrCustom2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustom2TextBox.TabIndex = 500
        '
        'PrCustom3TextBox
        '
        Me.PrCustom3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom3", True))
        Me.PrCustom3TextBox.Location = New System.Drawing.Point(359, 187)
        Me.PrCustom3TextBox.Name = "PrCustom3TextBox"
        Me.PrCustom3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustom3TextBox.TabIndex = 500
        '
        'PrCustom4TextBox
        '
        Me.PrCustom4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom4", True))
        Me.PrCustom4TextBox.Location = New System.Drawing.Point(359, 213)
        Me.PrCustom4TextBox.Name = "PrCustom4TextBox"
        Me.PrCustom4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustom4TextBox.TabIndex = 500
        '
        'PrCustom5TextBox
        '
        Me.PrCustom5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom5", True))
        Me.PrCustom5TextBox.Location = New System.Drawing.Point(359, 239)
        Me.PrCustom5TextBox.Name = "PrCustom5TextBox"
        Me.PrCustom5TextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustom5TextBox.TabIndex = 500
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(PrCsIDLabel)
        Me.GroupBox1.Controls.Add(Me.PrCsIDTextBox)
        Me.GroupBox1.Controls.Add(PrSerialNumberLabel)
        Me.GroupBox1.Controls.Add(Me.PrSerialNumberTextBox)
        Me.GroupBox1.Controls.Add(PrDescriptionLabel)
        Me.GroupBox1.Controls.Add(Me.PrDescriptionTextBox)
        Me.GroupBox1.Controls.Add(PrCustomerNameLabel)
        Me.GroupBox1.Controls.Add(Me.PrCustomerNameTextBox)
        Me.GroupBox1.Controls.Add(PrCustomerContactLabel)
        Me.GroupBox1.Controls.Add(Me.PrCustomerContactTextBox)
        Me.GroupBox1.Controls.Add(PrCustomerAddressLabel)
        Me.GroupBox1.Controls.Add(Me.PrCustomerAddressTextBox)
        Me.GroupBox1.Controls.Add(PrJobLocationLabel)
        Me.GroupBox1.Controls.Add(Me.PrJobLocationTextBox)
        Me.GroupBox1.Controls.Add(PrStartDateLabel)
        Me.GroupBox1.Controls.Add(Me.PrStartDateTextBox)
        Me.GroupBox1.Controls.Add(PrEndDateLabel)
        Me.GroupBox1.Controls.Add(Me.PrEndDateTextBox)
        Me.GroupBox1.Controls.Add(PrReferanceLabel)
        Me.GroupBox1.Controls.Add(Me.PrReferanceTextBox)
        Me.GroupBox1.Controls.Add(PrSupervisorLabel)
        Me.GroupBox1.Controls.Add(Me.PrSupervisorTextBox)
        Me.GroupBox1.Controls.Add(PrAssignedPersonLabel)
        Me.GroupBox1.Controls.Add(Me.PrAssignedPersonTextBox)
        Me.GroupBox1.Controls.Add(PrEstAmtLabel)
        Me.GroupBox1.Controls.Add(Me.PrEstAmtTextBox)
        Me.GroupBox1.Controls.Add(PrNotesLabel)
        Me.GroupBox1.Controls.Add(Me.PrNotesTextBox)
        Me.GroupBox1.Controls.Add(PrCustom1Label)
        Me.GroupBox1.Controls.Add(Me.PrCustom1TextBox)
        Me.GroupBox1.Controls.Add(PrCustom2Label)
        Me.GroupBox1.Controls.Add(Me.PrCustom2TextBox)
        Me.GroupBox1.Controls.Add(PrCustom3Label)
        Me.GroupBox1.Controls.Add(Me.PrCustom3TextBox)
        Me.GroupBox1.Controls.Add(PrCustom4Label)
        Me.GroupBox1.Controls.Add(Me.PrCustom4TextBox)
        Me.GroupBox1.Controls.Add(PrCustom5Label)
        Me.GroupBox1.Controls.Add(Me.PrCustom5TextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(1138, 590)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(74, 22)
        Me.GroupBox1.TabIndex = 513
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Labels"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(21, 104)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 22)
        Me.Button1.TabIndex = 514
        Me.Button1.Text = "Job Ref Number"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'JobRefNoTXT
        '
        Me.JobRefNoTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.JobRefNoTXT.Location = New System.Drawing.Point(148, 104)
        Me.JobRefNoTXT.Name = "JobRefNoTXT"
        Me.JobRefNoTXT.Size = New System.Drawing.Size(274, 22)
        Me.JobRefNoTXT.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(21, 49)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 21)
        Me.Button2.TabIndex = 7002
        Me.Button2.Text = "WIP Category"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.WIPCategoryHeadBindingSource
        Me.ComboBox1.DisplayMember = "WIPCategory"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(148, 49)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(273, 21)
        Me.ComboBox1.TabIndex = 7003
        '
        'WIPCategoryHeadBindingSource
        '
        Me.WIPCategoryHeadBindingSource.DataMember = "WIPCategoryHead"
        Me.WIPCategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'WIPCategoryHeadTableAdapter
        '
        Me.WIPCategoryHeadTableAdapter.ClearBeforeFill = True
        '
        'NewProject
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(862, 560)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.JobRefNoTXT)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Custom5LBL)
        Me.Controls.Add(Me.Custom5Txt)
        Me.Controls.Add(Me.Custom4LBL)
        Me.Controls.Add(Me.Custom4Txt)
        Me.Controls.Add(Me.Custom3LBL)
        Me.Controls.Add(Me.Custom3Txt)
        Me.Controls.Add(Me.Custom2LBL)
        Me.Controls.Add(Me.Custom2Txt)
        Me.Controls.Add(Me.Custom1LBL)
        Me.Controls.Add(Me.Custom1Txt)
        Me.Controls.Add(ProjectDescriptionLabel)
        Me.Controls.Add(Me.ProjectDescriptionTextBox)
        Me.Controls.Add(ProjectNotesLabel)
        Me.Controls.Add(Me.ProjectNotesTextBox)
        Me.Controls.Add(ProjectEstimatedAmtLabel)
        Me.Controls.Add(Me.ProjectEstimatedAmtTextBox)
        Me.Controls.Add(ProjectAssignedPersonsLabel)
        Me.Controls.Add(Me.ProjectAssignedPersonsTextBox)
        Me.Controls.Add(ProjectSupervisorLabel)
        Me.Controls.Add(Me.ProjectSupervisorTextBox)
        Me.Controls.Add(ProjectDaysLabel)
        Me.Controls.Add(Me.ProjectDaysTextBox)
        Me.Controls.Add(Me.ProjectItemHeadDataGridView)
        Me.Controls.Add(Me.datedefrtxt)
        Me.Controls.Add(Me.DescriptionTxt)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.saveandprintbtn)
        Me.Controls.Add(Me.assignedpersonlbl)
        Me.Controls.Add(Me.AssignedPersTxt)
        Me.Controls.Add(LastINVNoLabel)
        Me.Controls.Add(Me.LastINVNoTextBox)
        Me.Controls.Add(Me.ProjectNoTxt)
        Me.Controls.Add(Me.serialnumberlbl)
        Me.Controls.Add(Me.noteslbl)
        Me.Controls.Add(Me.ProjectDescripTxt)
        Me.Controls.Add(Me.supervisorlbl)
        Me.Controls.Add(Me.SupervoicerTxt)
        Me.Controls.Add(Me.referancelbl)
        Me.Controls.Add(Me.ProjectRefTxt)
        Me.Controls.Add(Me.estemtlbl)
        Me.Controls.Add(Me.EstimatedAmtTxt)
        Me.Controls.Add(Me.enddatelbl)
        Me.Controls.Add(Me.EndDtTxt)
        Me.Controls.Add(Me.startdatelbl)
        Me.Controls.Add(Me.StartDtTxt)
        Me.Controls.Add(Me.joblocationlbl)
        Me.Controls.Add(Me.ProjectLocationTxt)
        Me.Controls.Add(Me.customercontactlbl)
        Me.Controls.Add(Me.CustomerContactTxt)
        Me.Controls.Add(Me.cusaddresslbl)
        Me.Controls.Add(Me.CustomerAddress)
        Me.Controls.Add(Me.customernamelbl)
        Me.Controls.Add(Me.CustomerNameTxt)
        Me.Controls.Add(Me.descriptionlbl)
        Me.Controls.Add(Me.ProjectNameTxt)
        Me.Controls.Add(Me.SaveAndClose)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.VoucherSettingTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "NewProject"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewProject"
        CType(Me.VoucherSettingTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VoucherSettingTBLBindingNavigator.ResumeLayout(False)
        Me.VoucherSettingTBLBindingNavigator.PerformLayout()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectItemHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectItemHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectLabelsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.WIPCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
