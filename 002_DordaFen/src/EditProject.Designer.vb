Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditProject
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditProject))
        Me.ProjectNoTxt = New System.Windows.Forms.TextBox()
        Me.ProjectDescripTxt = New System.Windows.Forms.TextBox()
        Me.SupervoicerTxt = New System.Windows.Forms.TextBox()
        Me.ProjectRefTxt = New System.Windows.Forms.TextBox()
        Me.EstimatedAmtTxt = New System.Windows.Forms.TextBox()
        Me.EndDtTxt = New System.Windows.Forms.DateTimePicker()
        Me.StartDtTxt = New System.Windows.Forms.DateTimePicker()
        Me.ProjectLocationTxt = New System.Windows.Forms.TextBox()
        Me.CustomerContactTxt = New System.Windows.Forms.TextBox()
        Me.CustomerAddress = New System.Windows.Forms.TextBox()
        Me.CustomerNameTxt = New System.Windows.Forms.TextBox()
        Me.ProjectNameTxt = New System.Windows.Forms.TextBox()
        Me.SaveAndClose = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.AssignedPersTxt = New System.Windows.Forms.TextBox()
        Me.ProjectStatusComboBox = New System.Windows.Forms.ComboBox()
        Me.WIPStagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Custom5LBL = New System.Windows.Forms.Button()
        Me.Custom5Txt = New System.Windows.Forms.TextBox()
        Me.Custom4LBL = New System.Windows.Forms.Button()
        Me.Custom4Txt = New System.Windows.Forms.TextBox()
        Me.Custom3LBL = New System.Windows.Forms.Button()
        Me.Custom3Txt = New System.Windows.Forms.TextBox()
        Me.Custom2LBL = New System.Windows.Forms.Button()
        Me.Custom2Txt = New System.Windows.Forms.TextBox()
        Me.Custom1LBL = New System.Windows.Forms.Button()
        Me.Custom1Txt = New System.Windows.Forms.TextBox()
        Me.assignedpersonlbl = New System.Windows.Forms.Button()
        Me.serialnumberlbl = New System.Windows.Forms.Button()
        Me.supervisorlbl = New System.Windows.Forms.Button()
        Me.referancelbl = New System.Windows.Forms.Button()
        Me.estemtlbl = New System.Windows.Forms.Button()
        Me.startdatelbl = New System.Windows.Forms.Button()
        Me.joblocationlbl = New System.Windows.Forms.Button()
        Me.customercontactlbl = New System.Windows.Forms.Button()
        Me.cusaddresslbl = New System.Windows.Forms.Button()
        Me.customernamelbl = New System.Windows.Forms.Button()
        Me.descriptionlbl = New System.Windows.Forms.Button()
        Me.enddatelbl = New System.Windows.Forms.Button()
        Me.noteslbl = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ProjectLabelsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProjectLabelsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ProjectLabelsTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ProjectLabelsTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ProjectLabelsTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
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
        Me.JobRefNoTXT = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.WIPCategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.WIPCategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.WIPCategoryHeadTableAdapter()
        Me.WIPStagesTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.WIPStagesTableAdapter()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TempCustomerName = New System.Windows.Forms.TextBox()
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
        CType(Me.WIPStagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectLabelsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectLabelsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProjectLabelsTBLBindingNavigator.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.WIPCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrCsIDLabel
        '
        PrCsIDLabel.AutoSize = True
        PrCsIDLabel.Location = New System.Drawing.Point(51, 27)
        PrCsIDLabel.Name = "PrCsIDLabel"
        PrCsIDLabel.Size = New System.Drawing.Size(49, 13)
        PrCsIDLabel.TabIndex = 0
        PrCsIDLabel.Text = "Pr Cs ID:"
        '
        'PrSerialNumberLabel
        '
        PrSerialNumberLabel.AutoSize = True
        PrSerialNumberLabel.Location = New System.Drawing.Point(51, 53)
        PrSerialNumberLabel.Name = "PrSerialNumberLabel"
        PrSerialNumberLabel.Size = New System.Drawing.Size(89, 13)
        PrSerialNumberLabel.TabIndex = 2
        PrSerialNumberLabel.Text = "Pr Serial Number:"
        '
        'PrDescriptionLabel
        '
        PrDescriptionLabel.AutoSize = True
        PrDescriptionLabel.Location = New System.Drawing.Point(51, 79)
        PrDescriptionLabel.Name = "PrDescriptionLabel"
        PrDescriptionLabel.Size = New System.Drawing.Size(76, 13)
        PrDescriptionLabel.TabIndex = 4
        PrDescriptionLabel.Text = "Pr Description:"
        '
        'PrCustomerNameLabel
        '
        PrCustomerNameLabel.AutoSize = True
        PrCustomerNameLabel.Location = New System.Drawing.Point(51, 105)
        PrCustomerNameLabel.Name = "PrCustomerNameLabel"
        PrCustomerNameLabel.Size = New System.Drawing.Size(98, 13)
        PrCustomerNameLabel.TabIndex = 6
        PrCustomerNameLabel.Text = "Pr Customer Name:"
        '
        'PrCustomerContactLabel
        '
        PrCustomerContactLabel.AutoSize = True
        PrCustomerContactLabel.Location = New System.Drawing.Point(51, 131)
        PrCustomerContactLabel.Name = "PrCustomerContactLabel"
        PrCustomerContactLabel.Size = New System.Drawing.Size(107, 13)
        PrCustomerContactLabel.TabIndex = 8
        PrCustomerContactLabel.Text = "Pr Customer Contact:"
        '
        'PrCustomerAddressLabel
        '
        PrCustomerAddressLabel.AutoSize = True
        PrCustomerAddressLabel.Location = New System.Drawing.Point(51, 157)
        PrCustomerAddressLabel.Name = "PrCustomerAddressLabel"
        PrCustomerAddressLabel.Size = New System.Drawing.Size(108, 13)
        PrCustomerAddressLabel.TabIndex = 10
        PrCustomerAddressLabel.Text = "Pr Customer Address:"
        '
        'PrJobLocationLabel
        '
        PrJobLocationLabel.AutoSize = True
        PrJobLocationLabel.Location = New System.Drawing.Point(51, 183)
        PrJobLocationLabel.Name = "PrJobLocationLabel"
        PrJobLocationLabel.Size = New System.Drawing.Size(84, 13)
        PrJobLocationLabel.TabIndex = 12
        PrJobLocationLabel.Text = "Pr Job Location:"
        '
        'PrStartDateLabel
        '
        PrStartDateLabel.AutoSize = True
        PrStartDateLabel.Location = New System.Drawing.Point(51, 209)
        PrStartDateLabel.Name = "PrStartDateLabel"
        PrStartDateLabel.Size = New System.Drawing.Size(71, 13)
        PrStartDateLabel.TabIndex = 14
        PrStartDateLabel.Text = "Pr Start Date:"
        '
        'PrEndDateLabel
        '
        PrEndDateLabel.AutoSize = True
        PrEndDateLabel.Location = New System.Drawing.Point(51, 235)
        PrEndDateLabel.Name = "PrEndDateLabel"
        PrEndDateLabel.Size = New System.Drawing.Size(68, 13)
        PrEndDateLabel.TabIndex = 16
        PrEndDateLabel.Text = "Pr End Date:"
        '
        'PrReferanceLabel
        '
        PrReferanceLabel.AutoSize = True
        PrReferanceLabel.Location = New System.Drawing.Point(51, 261)
        PrReferanceLabel.Name = "PrReferanceLabel"
        PrReferanceLabel.Size = New System.Drawing.Size(73, 13)
        PrReferanceLabel.TabIndex = 18
        PrReferanceLabel.Text = "Pr Referance:"
        '
        'PrSupervisorLabel
        '
        PrSupervisorLabel.AutoSize = True
        PrSupervisorLabel.Location = New System.Drawing.Point(51, 287)
        PrSupervisorLabel.Name = "PrSupervisorLabel"
        PrSupervisorLabel.Size = New System.Drawing.Size(73, 13)
        PrSupervisorLabel.TabIndex = 20
        PrSupervisorLabel.Text = "Pr Supervisor:"
        '
        'PrAssignedPersonLabel
        '
        PrAssignedPersonLabel.AutoSize = True
        PrAssignedPersonLabel.Location = New System.Drawing.Point(51, 313)
        PrAssignedPersonLabel.Name = "PrAssignedPersonLabel"
        PrAssignedPersonLabel.Size = New System.Drawing.Size(102, 13)
        PrAssignedPersonLabel.TabIndex = 22
        PrAssignedPersonLabel.Text = "Pr Assigned Person:"
        '
        'PrEstAmtLabel
        '
        PrEstAmtLabel.AutoSize = True
        PrEstAmtLabel.Location = New System.Drawing.Point(51, 339)
        PrEstAmtLabel.Name = "PrEstAmtLabel"
        PrEstAmtLabel.Size = New System.Drawing.Size(59, 13)
        PrEstAmtLabel.TabIndex = 24
        PrEstAmtLabel.Text = "Pr Est Amt:"
        '
        'PrNotesLabel
        '
        PrNotesLabel.AutoSize = True
        PrNotesLabel.Location = New System.Drawing.Point(51, 365)
        PrNotesLabel.Name = "PrNotesLabel"
        PrNotesLabel.Size = New System.Drawing.Size(51, 13)
        PrNotesLabel.TabIndex = 26
        PrNotesLabel.Text = "Pr Notes:"
        '
        'PrCustom1Label
        '
        PrCustom1Label.AutoSize = True
        PrCustom1Label.Location = New System.Drawing.Point(51, 391)
        PrCustom1Label.Name = "PrCustom1Label"
        PrCustom1Label.Size = New System.Drawing.Size(64, 13)
        PrCustom1Label.TabIndex = 28
        PrCustom1Label.Text = "Pr Custom1:"
        '
        'PrCustom2Label
        '
        PrCustom2Label.AutoSize = True
        PrCustom2Label.Location = New System.Drawing.Point(51, 417)
        PrCustom2Label.Name = "PrCustom2Label"
        PrCustom2Label.Size = New System.Drawing.Size(64, 13)
        PrCustom2Label.TabIndex = 30
        PrCustom2Label.Text = "Pr Custom2:"
        '
        'PrCustom3Label
        '
        PrCustom3Label.AutoSize = True
        PrCustom3Label.Location = New System.Drawing.Point(51, 443)
        PrCustom3Label.Name = "PrCustom3Label"
        PrCustom3Label.Size = New System.Drawing.Size(64, 13)
        PrCustom3Label.TabIndex = 32
        PrCustom3Label.Text = "Pr Custom3:"
        '
        'PrCustom4Label
        '
        PrCustom4Label.AutoSize = True
        PrCustom4Label.Location = New System.Drawing.Point(51, 469)
        PrCustom4Label.Name = "PrCustom4Label"
        PrCustom4Label.Size = New System.Drawing.Size(64, 13)
        PrCustom4Label.TabIndex = 34
        PrCustom4Label.Text = "Pr Custom4:"
        '
        'PrCustom5Label
        '
        PrCustom5Label.AutoSize = True
        PrCustom5Label.Location = New System.Drawing.Point(51, 495)
        PrCustom5Label.Name = "PrCustom5Label"
        PrCustom5Label.Size = New System.Drawing.Size(64, 13)
        PrCustom5Label.TabIndex = 36
        PrCustom5Label.Text = "Pr Custom5:"
        '
        'ProjectNoTxt
        '
        Me.ProjectNoTxt.Enabled = False
        Me.ProjectNoTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ProjectNoTxt.Location = New System.Drawing.Point(147, 77)
        Me.ProjectNoTxt.Name = "ProjectNoTxt"
        Me.ProjectNoTxt.Size = New System.Drawing.Size(273, 22)
        Me.ProjectNoTxt.TabIndex = 479
        '
        'ProjectDescripTxt
        '
        Me.ProjectDescripTxt.BackColor = System.Drawing.Color.White
        Me.ProjectDescripTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectDescripTxt.Location = New System.Drawing.Point(437, 226)
        Me.ProjectDescripTxt.Multiline = True
        Me.ProjectDescripTxt.Name = "ProjectDescripTxt"
        Me.ProjectDescripTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ProjectDescripTxt.Size = New System.Drawing.Size(401, 275)
        Me.ProjectDescripTxt.TabIndex = 460
        '
        'SupervoicerTxt
        '
        Me.SupervoicerTxt.BackColor = System.Drawing.Color.White
        Me.SupervoicerTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupervoicerTxt.Location = New System.Drawing.Point(147, 392)
        Me.SupervoicerTxt.Name = "SupervoicerTxt"
        Me.SupervoicerTxt.Size = New System.Drawing.Size(273, 22)
        Me.SupervoicerTxt.TabIndex = 458
        '
        'ProjectRefTxt
        '
        Me.ProjectRefTxt.BackColor = System.Drawing.Color.White
        Me.ProjectRefTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectRefTxt.Location = New System.Drawing.Point(147, 364)
        Me.ProjectRefTxt.Name = "ProjectRefTxt"
        Me.ProjectRefTxt.Size = New System.Drawing.Size(273, 22)
        Me.ProjectRefTxt.TabIndex = 457
        '
        'EstimatedAmtTxt
        '
        Me.EstimatedAmtTxt.BackColor = System.Drawing.Color.White
        Me.EstimatedAmtTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstimatedAmtTxt.Location = New System.Drawing.Point(147, 449)
        Me.EstimatedAmtTxt.Name = "EstimatedAmtTxt"
        Me.EstimatedAmtTxt.Size = New System.Drawing.Size(273, 22)
        Me.EstimatedAmtTxt.TabIndex = 459
        '
        'EndDtTxt
        '
        Me.EndDtTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.EndDtTxt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDtTxt.Location = New System.Drawing.Point(311, 336)
        Me.EndDtTxt.Name = "EndDtTxt"
        Me.EndDtTxt.Size = New System.Drawing.Size(109, 22)
        Me.EndDtTxt.TabIndex = 456
        '
        'StartDtTxt
        '
        Me.StartDtTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.StartDtTxt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDtTxt.Location = New System.Drawing.Point(103, 336)
        Me.StartDtTxt.Name = "StartDtTxt"
        Me.StartDtTxt.Size = New System.Drawing.Size(109, 22)
        Me.StartDtTxt.TabIndex = 455
        '
        'ProjectLocationTxt
        '
        Me.ProjectLocationTxt.BackColor = System.Drawing.Color.White
        Me.ProjectLocationTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectLocationTxt.Location = New System.Drawing.Point(147, 276)
        Me.ProjectLocationTxt.Multiline = True
        Me.ProjectLocationTxt.Name = "ProjectLocationTxt"
        Me.ProjectLocationTxt.Size = New System.Drawing.Size(273, 54)
        Me.ProjectLocationTxt.TabIndex = 454
        '
        'CustomerContactTxt
        '
        Me.CustomerContactTxt.BackColor = System.Drawing.Color.White
        Me.CustomerContactTxt.Enabled = False
        Me.CustomerContactTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerContactTxt.Location = New System.Drawing.Point(147, 188)
        Me.CustomerContactTxt.Name = "CustomerContactTxt"
        Me.CustomerContactTxt.Size = New System.Drawing.Size(273, 22)
        Me.CustomerContactTxt.TabIndex = 469
        '
        'CustomerAddress
        '
        Me.CustomerAddress.BackColor = System.Drawing.Color.White
        Me.CustomerAddress.Enabled = False
        Me.CustomerAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerAddress.Location = New System.Drawing.Point(147, 216)
        Me.CustomerAddress.Multiline = True
        Me.CustomerAddress.Name = "CustomerAddress"
        Me.CustomerAddress.Size = New System.Drawing.Size(273, 54)
        Me.CustomerAddress.TabIndex = 467
        '
        'CustomerNameTxt
        '
        Me.CustomerNameTxt.BackColor = System.Drawing.Color.White
        Me.CustomerNameTxt.Enabled = False
        Me.CustomerNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameTxt.Location = New System.Drawing.Point(147, 160)
        Me.CustomerNameTxt.Name = "CustomerNameTxt"
        Me.CustomerNameTxt.Size = New System.Drawing.Size(273, 22)
        Me.CustomerNameTxt.TabIndex = 465
        '
        'ProjectNameTxt
        '
        Me.ProjectNameTxt.BackColor = System.Drawing.Color.White
        Me.ProjectNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectNameTxt.Location = New System.Drawing.Point(147, 132)
        Me.ProjectNameTxt.Name = "ProjectNameTxt"
        Me.ProjectNameTxt.Size = New System.Drawing.Size(273, 22)
        Me.ProjectNameTxt.TabIndex = 452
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
        Me.SaveAndClose.Location = New System.Drawing.Point(328, 538)
        Me.SaveAndClose.Name = "SaveAndClose"
        Me.SaveAndClose.Size = New System.Drawing.Size(198, 31)
        Me.SaveAndClose.TabIndex = 463
        Me.SaveAndClose.Text = "Update"
        Me.SaveAndClose.UseVisualStyleBackColor = False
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
        Me.Button4.Location = New System.Drawing.Point(771, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 33)
        Me.Button4.TabIndex = 461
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
        Me.MoveLbl.Size = New System.Drawing.Size(860, 33)
        Me.MoveLbl.TabIndex = 462
        Me.MoveLbl.Text = "  Edit Project"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(116, 513)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(649, 13)
        Me.Label1.TabIndex = 480
        Me.Label1.Text = "___________________________________________________________________________________________________________"
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(945, 664)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(121, 31)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(860, 589)
        Me.ShapeContainer1.TabIndex = 481
        Me.ShapeContainer1.TabStop = False
        '
        'AssignedPersTxt
        '
        Me.AssignedPersTxt.BackColor = System.Drawing.Color.White
        Me.AssignedPersTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignedPersTxt.Location = New System.Drawing.Point(147, 420)
        Me.AssignedPersTxt.Name = "AssignedPersTxt"
        Me.AssignedPersTxt.Size = New System.Drawing.Size(273, 22)
        Me.AssignedPersTxt.TabIndex = 482
        '
        'ProjectStatusComboBox
        '
        Me.ProjectStatusComboBox.DataSource = Me.WIPStagesBindingSource
        Me.ProjectStatusComboBox.DisplayMember = "WIPStage"
        Me.ProjectStatusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProjectStatusComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ProjectStatusComboBox.FormattingEnabled = True
        Me.ProjectStatusComboBox.Location = New System.Drawing.Point(147, 477)
        Me.ProjectStatusComboBox.Name = "ProjectStatusComboBox"
        Me.ProjectStatusComboBox.Size = New System.Drawing.Size(273, 24)
        Me.ProjectStatusComboBox.TabIndex = 22392
        '
        'WIPStagesBindingSource
        '
        Me.WIPStagesBindingSource.DataMember = "WIPStages"
        Me.WIPStagesBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.Button1.Location = New System.Drawing.Point(19, 477)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 24)
        Me.Button1.TabIndex = 22393
        Me.Button1.Text = "Status"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.BackColor = System.Drawing.Color.White
        Me.LinkLabel3.Location = New System.Drawing.Point(382, 424)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(37, 13)
        Me.LinkLabel3.TabIndex = 22398
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Select"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.White
        Me.LinkLabel2.Location = New System.Drawing.Point(382, 396)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(37, 13)
        Me.LinkLabel2.TabIndex = 22397
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Select"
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
        Me.Custom5LBL.Location = New System.Drawing.Point(437, 166)
        Me.Custom5LBL.Name = "Custom5LBL"
        Me.Custom5LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom5LBL.TabIndex = 22408
        Me.Custom5LBL.Text = "Custom 05"
        Me.Custom5LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom5LBL.UseVisualStyleBackColor = False
        '
        'Custom5Txt
        '
        Me.Custom5Txt.BackColor = System.Drawing.Color.White
        Me.Custom5Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom5Txt.Location = New System.Drawing.Point(565, 166)
        Me.Custom5Txt.Name = "Custom5Txt"
        Me.Custom5Txt.Size = New System.Drawing.Size(273, 22)
        Me.Custom5Txt.TabIndex = 22407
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
        Me.Custom4LBL.Location = New System.Drawing.Point(437, 138)
        Me.Custom4LBL.Name = "Custom4LBL"
        Me.Custom4LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom4LBL.TabIndex = 22406
        Me.Custom4LBL.Text = "Custom 04"
        Me.Custom4LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom4LBL.UseVisualStyleBackColor = False
        '
        'Custom4Txt
        '
        Me.Custom4Txt.BackColor = System.Drawing.Color.White
        Me.Custom4Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom4Txt.Location = New System.Drawing.Point(565, 138)
        Me.Custom4Txt.Name = "Custom4Txt"
        Me.Custom4Txt.Size = New System.Drawing.Size(273, 22)
        Me.Custom4Txt.TabIndex = 22405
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
        Me.Custom3LBL.Location = New System.Drawing.Point(437, 110)
        Me.Custom3LBL.Name = "Custom3LBL"
        Me.Custom3LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom3LBL.TabIndex = 22404
        Me.Custom3LBL.Text = "Custom 03"
        Me.Custom3LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom3LBL.UseVisualStyleBackColor = False
        '
        'Custom3Txt
        '
        Me.Custom3Txt.BackColor = System.Drawing.Color.White
        Me.Custom3Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom3Txt.Location = New System.Drawing.Point(565, 110)
        Me.Custom3Txt.Name = "Custom3Txt"
        Me.Custom3Txt.Size = New System.Drawing.Size(273, 22)
        Me.Custom3Txt.TabIndex = 22403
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
        Me.Custom2LBL.Location = New System.Drawing.Point(437, 82)
        Me.Custom2LBL.Name = "Custom2LBL"
        Me.Custom2LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom2LBL.TabIndex = 22402
        Me.Custom2LBL.Text = "Custom 02"
        Me.Custom2LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom2LBL.UseVisualStyleBackColor = False
        '
        'Custom2Txt
        '
        Me.Custom2Txt.BackColor = System.Drawing.Color.White
        Me.Custom2Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom2Txt.Location = New System.Drawing.Point(565, 82)
        Me.Custom2Txt.Name = "Custom2Txt"
        Me.Custom2Txt.Size = New System.Drawing.Size(273, 22)
        Me.Custom2Txt.TabIndex = 22401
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
        Me.Custom1LBL.Location = New System.Drawing.Point(437, 54)
        Me.Custom1LBL.Name = "Custom1LBL"
        Me.Custom1LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom1LBL.TabIndex = 22400
        Me.Custom1LBL.Text = "Custom 01"
        Me.Custom1LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom1LBL.UseVisualStyleBackColor = False
        '
        'Custom1Txt
        '
        Me.Custom1Txt.BackColor = System.Drawing.Color.White
        Me.Custom1Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom1Txt.Location = New System.Drawing.Point(565, 54)
        Me.Custom1Txt.Name = "Custom1Txt"
        Me.Custom1Txt.Size = New System.Drawing.Size(273, 22)
        Me.Custom1Txt.TabIndex = 22399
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
        Me.assignedpersonlbl.Location = New System.Drawing.Point(19, 420)
        Me.assignedpersonlbl.Name = "assignedpersonlbl"
        Me.assignedpersonlbl.Size = New System.Drawing.Size(128, 22)
        Me.assignedpersonlbl.TabIndex = 22420
        Me.assignedpersonlbl.Text = "Assigned Persons"
        Me.assignedpersonlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.assignedpersonlbl.UseVisualStyleBackColor = False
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
        Me.serialnumberlbl.Location = New System.Drawing.Point(19, 77)
        Me.serialnumberlbl.Name = "serialnumberlbl"
        Me.serialnumberlbl.Size = New System.Drawing.Size(128, 22)
        Me.serialnumberlbl.TabIndex = 22419
        Me.serialnumberlbl.Text = "WIP Number"
        Me.serialnumberlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.serialnumberlbl.UseVisualStyleBackColor = False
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
        Me.supervisorlbl.Location = New System.Drawing.Point(19, 392)
        Me.supervisorlbl.Name = "supervisorlbl"
        Me.supervisorlbl.Size = New System.Drawing.Size(128, 22)
        Me.supervisorlbl.TabIndex = 22418
        Me.supervisorlbl.Text = "Supervisor"
        Me.supervisorlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.supervisorlbl.UseVisualStyleBackColor = False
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
        Me.referancelbl.Location = New System.Drawing.Point(19, 364)
        Me.referancelbl.Name = "referancelbl"
        Me.referancelbl.Size = New System.Drawing.Size(128, 22)
        Me.referancelbl.TabIndex = 22417
        Me.referancelbl.Text = "Reference"
        Me.referancelbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.referancelbl.UseVisualStyleBackColor = False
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
        Me.estemtlbl.Location = New System.Drawing.Point(19, 449)
        Me.estemtlbl.Name = "estemtlbl"
        Me.estemtlbl.Size = New System.Drawing.Size(128, 22)
        Me.estemtlbl.TabIndex = 22416
        Me.estemtlbl.Text = "Estimated Amount"
        Me.estemtlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.estemtlbl.UseVisualStyleBackColor = False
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
        Me.startdatelbl.Location = New System.Drawing.Point(19, 336)
        Me.startdatelbl.Name = "startdatelbl"
        Me.startdatelbl.Size = New System.Drawing.Size(84, 22)
        Me.startdatelbl.TabIndex = 22415
        Me.startdatelbl.Text = "Start Date"
        Me.startdatelbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.startdatelbl.UseVisualStyleBackColor = False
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
        Me.joblocationlbl.Location = New System.Drawing.Point(19, 276)
        Me.joblocationlbl.Name = "joblocationlbl"
        Me.joblocationlbl.Size = New System.Drawing.Size(128, 54)
        Me.joblocationlbl.TabIndex = 22414
        Me.joblocationlbl.Text = "Job Location"
        Me.joblocationlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.joblocationlbl.UseVisualStyleBackColor = False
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
        Me.customercontactlbl.Location = New System.Drawing.Point(19, 188)
        Me.customercontactlbl.Name = "customercontactlbl"
        Me.customercontactlbl.Size = New System.Drawing.Size(128, 22)
        Me.customercontactlbl.TabIndex = 22413
        Me.customercontactlbl.Text = "Customer Contact No"
        Me.customercontactlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.customercontactlbl.UseVisualStyleBackColor = False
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
        Me.cusaddresslbl.Location = New System.Drawing.Point(19, 216)
        Me.cusaddresslbl.Name = "cusaddresslbl"
        Me.cusaddresslbl.Size = New System.Drawing.Size(128, 54)
        Me.cusaddresslbl.TabIndex = 22412
        Me.cusaddresslbl.Text = "Customer Address"
        Me.cusaddresslbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cusaddresslbl.UseVisualStyleBackColor = False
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
        Me.customernamelbl.Location = New System.Drawing.Point(19, 160)
        Me.customernamelbl.Name = "customernamelbl"
        Me.customernamelbl.Size = New System.Drawing.Size(128, 22)
        Me.customernamelbl.TabIndex = 22411
        Me.customernamelbl.Text = "Customer Name"
        Me.customernamelbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.customernamelbl.UseVisualStyleBackColor = False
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
        Me.descriptionlbl.Location = New System.Drawing.Point(19, 132)
        Me.descriptionlbl.Name = "descriptionlbl"
        Me.descriptionlbl.Size = New System.Drawing.Size(128, 22)
        Me.descriptionlbl.TabIndex = 22410
        Me.descriptionlbl.Text = "Description"
        Me.descriptionlbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.descriptionlbl.UseVisualStyleBackColor = False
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
        Me.enddatelbl.Location = New System.Drawing.Point(228, 336)
        Me.enddatelbl.Name = "enddatelbl"
        Me.enddatelbl.Size = New System.Drawing.Size(84, 22)
        Me.enddatelbl.TabIndex = 22421
        Me.enddatelbl.Text = "Est End Date"
        Me.enddatelbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.enddatelbl.UseVisualStyleBackColor = False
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
        Me.noteslbl.Location = New System.Drawing.Point(437, 205)
        Me.noteslbl.Name = "noteslbl"
        Me.noteslbl.Size = New System.Drawing.Size(401, 22)
        Me.noteslbl.TabIndex = 22422
        Me.noteslbl.Text = "Notes"
        Me.noteslbl.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1171, 254)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 22423
        Me.Label3.Text = "882, 698"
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
        Me.TableAdapterManager.ProjectLabelsTBLTableAdapter = Me.ProjectLabelsTBLTableAdapter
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
        'ProjectLabelsTBLBindingNavigator
        '
        Me.ProjectLabelsTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ProjectLabelsTBLBindingNavigator.BindingSource = Me.ProjectLabelsTBLBindingSource
        Me.ProjectLabelsTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProjectLabelsTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ProjectLabelsTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ProjectLabelsTBLBindingNavigatorSaveItem})
        Me.ProjectLabelsTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ProjectLabelsTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProjectLabelsTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProjectLabelsTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProjectLabelsTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProjectLabelsTBLBindingNavigator.Name = "ProjectLabelsTBLBindingNavigator"
        Me.ProjectLabelsTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ProjectLabelsTBLBindingNavigator.Size = New System.Drawing.Size(882, 25)
        Me.ProjectLabelsTBLBindingNavigator.TabIndex = 22424
        Me.ProjectLabelsTBLBindingNavigator.Text = "BindingNavigator1"
        Me.ProjectLabelsTBLBindingNavigator.Visible = False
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
        'ProjectLabelsTBLBindingNavigatorSaveItem
        '
        Me.ProjectLabelsTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ProjectLabelsTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("ProjectLabelsTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ProjectLabelsTBLBindingNavigatorSaveItem.Name = "ProjectLabelsTBLBindingNavigatorSaveItem"
        Me.ProjectLabelsTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ProjectLabelsTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'PrCsIDTextBox
        '
        Me.PrCsIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCsID", True))
        Me.PrCsIDTextBox.Location = New System.Drawing.Point(165, 24)
        Me.PrCsIDTextBox.Name = "PrCsIDTextBox"
        Me.PrCsIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCsIDTextBox.TabIndex = 1
        '
        'PrSerialNumberTextBox
        '
        Me.PrSerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrSerialNumber", True))
        Me.PrSerialNumberTextBox.Location = New System.Drawing.Point(165, 50)
        Me.PrSerialNumberTextBox.Name = "PrSerialNumberTextBox"
        Me.PrSerialNumberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrSerialNumberTextBox.TabIndex = 3
        '
        'PrDescriptionTextBox
        '
        Me.PrDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrDescription", True))
        Me.PrDescriptionTextBox.Location = New System.Drawing.Point(165, 76)
        Me.PrDescriptionTextBox.Name = "PrDescriptionTextBox"
        Me.PrDescriptionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrDescriptionTextBox.TabIndex = 5
        '
        'PrCustomerNameTextBox
        '
        Me.PrCustomerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustomerName", True))
        Me.PrCustomerNameTextBox.Location = New System.Drawing.Point(165, 102)
        Me.PrCustomerNameTextBox.Name = "PrCustomerNameTextBox"
        Me.PrCustomerNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustomerNameTextBox.TabIndex = 7
        '
        'PrCustomerContactTextBox
        '
        Me.PrCustomerContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustomerContact", True))
        Me.PrCustomerContactTextBox.Location = New System.Drawing.Point(165, 128)
        Me.PrCustomerContactTextBox.Name = "PrCustomerContactTextBox"
        Me.PrCustomerContactTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustomerContactTextBox.TabIndex = 9
        '
        'PrCustomerAddressTextBox
        '
        Me.PrCustomerAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustomerAddress", True))
        Me.PrCustomerAddressTextBox.Location = New System.Drawing.Point(165, 154)
        Me.PrCustomerAddressTextBox.Name = "PrCustomerAddressTextBox"
        Me.PrCustomerAddressTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustomerAddressTextBox.TabIndex = 11
        '
        'PrJobLocationTextBox
        '
        Me.PrJobLocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrJobLocation", True))
        Me.PrJobLocationTextBox.Location = New System.Drawing.Point(165, 180)
        Me.PrJobLocationTextBox.Name = "PrJobLocationTextBox"
        Me.PrJobLocationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrJobLocationTextBox.TabIndex = 13
        '
        'PrStartDateTextBox
        '
        Me.PrStartDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrStartDate", True))
        Me.PrStartDateTextBox.Location = New System.Drawing.Point(165, 206)
        Me.PrStartDateTextBox.Name = "PrStartDateTextBox"
        Me.PrStartDateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrStartDateTextBox.TabIndex = 15
        '
        'PrEndDateTextBox
        '
        Me.PrEndDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrEndDate", True))
        Me.PrEndDateTextBox.Location = New System.Drawing.Point(165, 232)
        Me.PrEndDateTextBox.Name = "PrEndDateTextBox"
        Me.PrEndDateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrEndDateTextBox.TabIndex = 17
        '
        'PrReferanceTextBox
        '
        Me.PrReferanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrReferance", True))
        Me.PrReferanceTextBox.Location = New System.Drawing.Point(165, 258)
        Me.PrReferanceTextBox.Name = "PrReferanceTextBox"
        Me.PrReferanceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrReferanceTextBox.TabIndex = 19
        '
        'PrSupervisorTextBox
        '
        Me.PrSupervisorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrSupervisor", True))
        Me.PrSupervisorTextBox.Location = New System.Drawing.Point(165, 284)
        Me.PrSupervisorTextBox.Name = "PrSupervisorTextBox"
        Me.PrSupervisorTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrSupervisorTextBox.TabIndex = 21
        '
        'PrAssignedPersonTextBox
        '
        Me.PrAssignedPersonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrAssignedPerson", True))
        Me.PrAssignedPersonTextBox.Location = New System.Drawing.Point(165, 310)
        Me.PrAssignedPersonTextBox.Name = "PrAssignedPersonTextBox"
        Me.PrAssignedPersonTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrAssignedPersonTextBox.TabIndex = 23
        '
        'PrEstAmtTextBox
        '
        Me.PrEstAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrEstAmt", True))
        Me.PrEstAmtTextBox.Location = New System.Drawing.Point(165, 336)
        Me.PrEstAmtTextBox.Name = "PrEstAmtTextBox"
        Me.PrEstAmtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrEstAmtTextBox.TabIndex = 25
        '
        'PrNotesTextBox
        '
        Me.PrNotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrNotes", True))
        Me.PrNotesTextBox.Location = New System.Drawing.Point(165, 362)
        Me.PrNotesTextBox.Name = "PrNotesTextBox"
        Me.PrNotesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrNotesTextBox.TabIndex = 27
        '
        'PrCustom1TextBox
        '
        Me.PrCustom1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom1", True))
        Me.PrCustom1TextBox.Location = New System.Drawing.Point(165, 388)
        Me.PrCustom1TextBox.Name = "PrCustom1TextBox"
        Me.PrCustom1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustom1TextBox.TabIndex = 29
        '
        'PrCustom2TextBox
        '
        Me.PrCustom2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom2", True))
        Me.PrCustom2TextBox.Location = New System.Drawing.Point(165, 414)
        Me.PrCustom2TextBox.Name = "PrCustom2TextBox"
        Me.PrCustom2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustom2TextBox.TabIndex = 31
        '
        'PrCustom3TextBox
        '
        Me.PrCustom3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom3", True))
        Me.PrCustom3TextBox.Location = New System.Drawing.Point(165, 440)
        Me.PrCustom3TextBox.Name = "PrCustom3TextBox"
        Me.PrCustom3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustom3TextBox.TabIndex = 33
        '
        'PrCustom4TextBox
        '
        Me.PrCustom4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom4", True))
        Me.PrCustom4TextBox.Location = New System.Drawing.Point(165, 466)
        Me.PrCustom4TextBox.Name = "PrCustom4TextBox"
        Me.PrCustom4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustom4TextBox.TabIndex = 35
        '
        'PrCustom5TextBox
        '
        Me.PrCustom5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom5", True))
        Me.PrCustom5TextBox.Location = New System.Drawing.Point(165, 492)
        Me.PrCustom5TextBox.Name = "PrCustom5TextBox"
        Me.PrCustom5TextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrCustom5TextBox.TabIndex = 37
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
        Me.GroupBox1.Location = New System.Drawing.Point(1174, 152)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(55, 17)
        Me.GroupBox1.TabIndex = 22425
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Labels"
        '
        'JobRefNoTXT
        '
        Me.JobRefNoTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.JobRefNoTXT.Location = New System.Drawing.Point(146, 105)
        Me.JobRefNoTXT.Name = "JobRefNoTXT"
        Me.JobRefNoTXT.Size = New System.Drawing.Size(274, 22)
        Me.JobRefNoTXT.TabIndex = 22426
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
        Me.Button2.Location = New System.Drawing.Point(19, 105)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 22)
        Me.Button2.TabIndex = 22427
        Me.Button2.Text = "Job Ref Number"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.WIPCategoryHeadBindingSource
        Me.ComboBox1.DisplayMember = "WIPCategory"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(146, 50)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(273, 21)
        Me.ComboBox1.TabIndex = 22429
        '
        'WIPCategoryHeadBindingSource
        '
        Me.WIPCategoryHeadBindingSource.DataMember = "WIPCategoryHead"
        Me.WIPCategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(19, 50)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(128, 21)
        Me.Button3.TabIndex = 22428
        Me.Button3.Text = "WIP Category"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'WIPCategoryHeadTableAdapter
        '
        Me.WIPCategoryHeadTableAdapter.ClearBeforeFill = True
        '
        'WIPStagesTableAdapter
        '
        Me.WIPStagesTableAdapter.ClearBeforeFill = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(378, 165)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(37, 13)
        Me.LinkLabel1.TabIndex = 22430
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Select"
        '
        'TempCustomerName
        '
        Me.TempCustomerName.Location = New System.Drawing.Point(934, 172)
        Me.TempCustomerName.Name = "TempCustomerName"
        Me.TempCustomerName.Size = New System.Drawing.Size(167, 20)
        Me.TempCustomerName.TabIndex = 22431
        '
        'EditProject
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 589)
        Me.Controls.Add(Me.TempCustomerName)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.JobRefNoTXT)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.noteslbl)
        Me.Controls.Add(Me.enddatelbl)
        Me.Controls.Add(Me.assignedpersonlbl)
        Me.Controls.Add(Me.serialnumberlbl)
        Me.Controls.Add(Me.supervisorlbl)
        Me.Controls.Add(Me.referancelbl)
        Me.Controls.Add(Me.estemtlbl)
        Me.Controls.Add(Me.startdatelbl)
        Me.Controls.Add(Me.joblocationlbl)
        Me.Controls.Add(Me.customercontactlbl)
        Me.Controls.Add(Me.cusaddresslbl)
        Me.Controls.Add(Me.customernamelbl)
        Me.Controls.Add(Me.descriptionlbl)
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
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ProjectStatusComboBox)
        Me.Controls.Add(Me.AssignedPersTxt)
        Me.Controls.Add(Me.ProjectNoTxt)
        Me.Controls.Add(Me.ProjectDescripTxt)
        Me.Controls.Add(Me.SupervoicerTxt)
        Me.Controls.Add(Me.ProjectRefTxt)
        Me.Controls.Add(Me.EstimatedAmtTxt)
        Me.Controls.Add(Me.EndDtTxt)
        Me.Controls.Add(Me.StartDtTxt)
        Me.Controls.Add(Me.ProjectLocationTxt)
        Me.Controls.Add(Me.CustomerContactTxt)
        Me.Controls.Add(Me.CustomerAddress)
        Me.Controls.Add(Me.CustomerNameTxt)
        Me.Controls.Add(Me.ProjectNameTxt)
        Me.Controls.Add(Me.SaveAndClose)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProjectLabelsTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "EditProject"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EditProject"
        CType(Me.WIPStagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectLabelsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectLabelsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectLabelsTBLBindingNavigator.ResumeLayout(False)
        Me.ProjectLabelsTBLBindingNavigator.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.WIPCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ProjectNoTxt As TextBox
    Friend WithEvents ProjectDescripTxt As TextBox
    Friend WithEvents SupervoicerTxt As TextBox
    Friend WithEvents ProjectRefTxt As TextBox
    Friend WithEvents EstimatedAmtTxt As TextBox
    Friend WithEvents EndDtTxt As DateTimePicker
    Friend WithEvents StartDtTxt As DateTimePicker
    Friend WithEvents ProjectLocationTxt As TextBox
    Friend WithEvents CustomerContactTxt As TextBox
    Friend WithEvents CustomerAddress As TextBox
    Friend WithEvents CustomerNameTxt As TextBox
    Friend WithEvents ProjectNameTxt As TextBox
    Friend WithEvents SaveAndClose As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents AssignedPersTxt As TextBox
    Friend WithEvents ProjectStatusComboBox As ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents Custom5LBL As Button
    Friend WithEvents Custom5Txt As TextBox
    Friend WithEvents Custom4LBL As Button
    Friend WithEvents Custom4Txt As TextBox
    Friend WithEvents Custom3LBL As Button
    Friend WithEvents Custom3Txt As TextBox
    Friend WithEvents Custom2LBL As Button
    Friend WithEvents Custom2Txt As TextBox
    Friend WithEvents Custom1LBL As Button
    Friend WithEvents Custom1Txt As TextBox
    Friend WithEvents assignedpersonlbl As Button
    Friend WithEvents serialnumberlbl As Button
    Friend WithEvents supervisorlbl As Button
    Friend WithEvents referancelbl As Button
    Friend WithEvents estemtlbl As Button
    Friend WithEvents startdatelbl As Button
    Friend WithEvents joblocationlbl As Button
    Friend WithEvents customercontactlbl As Button
    Friend WithEvents cusaddresslbl As Button
    Friend WithEvents customernamelbl As Button
    Friend WithEvents descriptionlbl As Button
    Friend WithEvents enddatelbl As Button
    Friend WithEvents noteslbl As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents ProjectLabelsTBLBindingSource As BindingSource
    Friend WithEvents ProjectLabelsTBLTableAdapter As DordaFenDBDataSetTableAdapters.ProjectLabelsTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ProjectLabelsTBLBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents ProjectLabelsTBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents PrCsIDTextBox As TextBox
    Friend WithEvents PrSerialNumberTextBox As TextBox
    Friend WithEvents PrDescriptionTextBox As TextBox
    Friend WithEvents PrCustomerNameTextBox As TextBox
    Friend WithEvents PrCustomerContactTextBox As TextBox
    Friend WithEvents PrCustomerAddressTextBox As TextBox
    Friend WithEvents PrJobLocationTextBox As TextBox
    Friend WithEvents PrStartDateTextBox As TextBox
    Friend WithEvents PrEndDateTextBox As TextBox
    Friend WithEvents PrReferanceTextBox As TextBox
    Friend WithEvents PrSupervisorTextBox As TextBox
    Friend WithEvents PrAssignedPersonTextBox As TextBox
    Friend WithEvents PrEstAmtTextBox As TextBox
    Friend WithEvents PrNotesTextBox As TextBox
    Friend WithEvents PrCustom1TextBox As TextBox
    Friend WithEvents PrCustom2TextBox As TextBox
    Friend WithEvents PrCustom3TextBox As TextBox
    Friend WithEvents PrCustom4TextBox As TextBox
    Friend WithEvents PrCustom5TextBox As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents JobRefNoTXT As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Button3 As Button
    Friend WithEvents WIPCategoryHeadBindingSource As BindingSource
    Friend WithEvents WIPCategoryHeadTableAdapter As DordaFenDBDataSetTableAdapters.WIPCategoryHeadTableAdapter
    Friend WithEvents WIPStagesBindingSource As BindingSource
    Friend WithEvents WIPStagesTableAdapter As DordaFenDBDataSetTableAdapters.WIPStagesTableAdapter
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents TempCustomerName As TextBox
End Class
End Namespace
