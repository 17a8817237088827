Namespace Global.DordaFen
Partial Class E_Invoice_MainFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(E_Invoice_MainFrm))
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.E_Invoice_Header_V1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.E_Invoice_Header_V1TableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.E_Invoice_Header_V1TableAdapter()
        Me.E_Invoice_Items_V1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.E_Invoice_Items_V1TableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.E_Invoice_Items_V1TableAdapter()
        Me.E_Invoice_VATBreakdown_V1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.E_Invoice_VATBreakdown_V1TableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.E_Invoice_VATBreakdown_V1TableAdapter()
        Me.SetupWorkflowButton = New System.Windows.Forms.Button()
        Me.OpenPreparationButton = New System.Windows.Forms.Button()
        Me.MainLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.TitlePanel = New System.Windows.Forms.Panel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.FilterGroupBox = New System.Windows.Forms.GroupBox()
        Me.FromDateLabel = New System.Windows.Forms.Label()
        Me.FromDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.ToDateLabel = New System.Windows.Forms.Label()
        Me.ToDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.LatestRevisionCheckBox = New System.Windows.Forms.CheckBox()
        Me.LoadInvoicesButton = New System.Windows.Forms.Button()
        Me.ClearFiltersButton = New System.Windows.Forms.Button()
        Me.CompanyFilterLabel = New System.Windows.Forms.Label()
        Me.CompanyFilterCombo = New System.Windows.Forms.ComboBox()
        Me.BranchFilterLabel = New System.Windows.Forms.Label()
        Me.BranchFilterCombo = New System.Windows.Forms.ComboBox()
        Me.SearchLabel = New System.Windows.Forms.Label()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.InvoiceSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.InvoicesGroupBox = New System.Windows.Forms.GroupBox()
        Me.SelectedInvoiceGroupBox = New System.Windows.Forms.GroupBox()
        Me.DetailsTabControl = New System.Windows.Forms.TabControl()
        Me.HeaderTabPage = New System.Windows.Forms.TabPage()
        Me.ItemsTabPage = New System.Windows.Forms.TabPage()
        Me.VATTabPage = New System.Windows.Forms.TabPage()
        Me.SelectionPanel = New System.Windows.Forms.Panel()
        Me.SelectedInvoiceLabel = New System.Windows.Forms.Label()
        Me.InvoiceUuidLabel = New System.Windows.Forms.Label()
        Me.InvoiceUuidTextBox = New System.Windows.Forms.TextBox()
        Me.SelectedTotalsLabel = New System.Windows.Forms.Label()
        Me.DetailStatusLabel = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.E_Invoice_Header_V1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.E_Invoice_Items_V1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.E_Invoice_VATBreakdown_V1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeaderDetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.HeaderFieldColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeaderValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Invoice_Header_V1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Invoice_Items_V1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Invoice_VATBreakdown_V1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainLayout.SuspendLayout()
        Me.TitlePanel.SuspendLayout()
        Me.FilterGroupBox.SuspendLayout()
        Me.InvoiceSplitContainer.SuspendLayout()
        Me.InvoicesGroupBox.SuspendLayout()
        Me.SelectedInvoiceGroupBox.SuspendLayout()
        Me.DetailsTabControl.SuspendLayout()
        Me.HeaderTabPage.SuspendLayout()
        Me.ItemsTabPage.SuspendLayout()
        Me.VATTabPage.SuspendLayout()
        Me.SelectionPanel.SuspendLayout()
        Me.E_Invoice_Header_V1DataGridView.SuspendLayout()
        CType(Me.E_Invoice_Header_V1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.E_Invoice_Items_V1DataGridView.SuspendLayout()
        CType(Me.E_Invoice_Items_V1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.E_Invoice_VATBreakdown_V1DataGridView.SuspendLayout()
        CType(Me.E_Invoice_VATBreakdown_V1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderDetailsDataGridView.SuspendLayout()
        CType(Me.HeaderDetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'E_Invoice_Header_V1BindingSource
        '
        Me.E_Invoice_Header_V1BindingSource.DataMember = "E_Invoice_Header_V1"
        Me.E_Invoice_Header_V1BindingSource.DataSource = Me.DordaFenDBDataSet
        Me.E_Invoice_Header_V1BindingSource.AllowNew = False
        '
        'E_Invoice_Header_V1TableAdapter
        '
        Me.E_Invoice_Header_V1TableAdapter.ClearBeforeFill = True
        '
        'E_Invoice_Items_V1BindingSource
        '
        Me.E_Invoice_Items_V1BindingSource.DataMember = "E_Invoice_Items_V1"
        Me.E_Invoice_Items_V1BindingSource.DataSource = Me.DordaFenDBDataSet
        Me.E_Invoice_Items_V1BindingSource.AllowNew = False
        '
        'E_Invoice_Items_V1TableAdapter
        '
        Me.E_Invoice_Items_V1TableAdapter.ClearBeforeFill = True
        '
        'E_Invoice_VATBreakdown_V1BindingSource
        '
        Me.E_Invoice_VATBreakdown_V1BindingSource.DataMember = "E_Invoice_VATBreakdown_V1"
        Me.E_Invoice_VATBreakdown_V1BindingSource.DataSource = Me.DordaFenDBDataSet
        Me.E_Invoice_VATBreakdown_V1BindingSource.AllowNew = False
        '
        'E_Invoice_VATBreakdown_V1TableAdapter
        '
        Me.E_Invoice_VATBreakdown_V1TableAdapter.ClearBeforeFill = True
        '
        'MainLayout
        '
        Me.MainLayout.Name = "MainLayout"
        Me.MainLayout.Location = New System.Drawing.Point(0, 0)
        Me.MainLayout.Size = New System.Drawing.Size(1200, 820)
        Me.MainLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayout.ColumnCount = 1
        Me.MainLayout.RowCount = 4
        Me.MainLayout.Padding = New System.Windows.Forms.Padding(12)
        Me.MainLayout.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 126.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        '
        'TitlePanel
        '
        Me.TitlePanel.Name = "TitlePanel"
        Me.TitlePanel.Location = New System.Drawing.Point(0, 0)
        Me.TitlePanel.Size = New System.Drawing.Size(1176, 66)
        Me.TitlePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitlePanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        '
        'TitleLabel
        '
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Location = New System.Drawing.Point(16, 10)
        Me.TitleLabel.Size = New System.Drawing.Size(560, 30)
        Me.TitleLabel.Text = "E-Invoice | Pilot workspace"
        Me.TitleLabel.Font = New System.Drawing.Font("Segoe UI", 17.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel.ForeColor = System.Drawing.Color.White
        '
        'SetupWorkflowButton
        '
        Me.SetupWorkflowButton.Name = "SetupWorkflowButton"
        Me.SetupWorkflowButton.Text = "Setup"
        Me.SetupWorkflowButton.Location = New System.Drawing.Point(1000, 12)
        Me.SetupWorkflowButton.Size = New System.Drawing.Size(150, 32)
        Me.SetupWorkflowButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SetupWorkflowButton.UseVisualStyleBackColor = True
        Me.TitlePanel.Controls.Add(Me.SetupWorkflowButton)
        '
        'OpenPreparationButton
        '
        Me.OpenPreparationButton.Name = "OpenPreparationButton"
        Me.OpenPreparationButton.Text = "Prepare / Submit"
        Me.OpenPreparationButton.Location = New System.Drawing.Point(814, 12)
        Me.OpenPreparationButton.Size = New System.Drawing.Size(176, 32)
        Me.OpenPreparationButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpenPreparationButton.UseVisualStyleBackColor = True
        Me.TitlePanel.Controls.Add(Me.OpenPreparationButton)
        Me.TitlePanel.Controls.Add(Me.TitleLabel)
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.Name = "SubtitleLabel"
        Me.SubtitleLabel.Location = New System.Drawing.Point(18, 43)
        Me.SubtitleLabel.Size = New System.Drawing.Size(1120, 20)
        Me.SubtitleLabel.Text = "Review saved invoices, prepare XML and track NBR sandbox submissions."
        Me.SubtitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SubtitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TitlePanel.Controls.Add(Me.SubtitleLabel)
        '
        'FilterGroupBox
        '
        Me.FilterGroupBox.Name = "FilterGroupBox"
        Me.FilterGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.FilterGroupBox.Size = New System.Drawing.Size(1176, 120)
        Me.FilterGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FilterGroupBox.Text = "Find invoices"
        Me.FilterGroupBox.BackColor = System.Drawing.Color.White
        Me.FilterGroupBox.Padding = New System.Windows.Forms.Padding(10)
        '
        'FromDateLabel
        '
        Me.FromDateLabel.Name = "FromDateLabel"
        Me.FromDateLabel.Location = New System.Drawing.Point(14, 28)
        Me.FromDateLabel.Size = New System.Drawing.Size(40, 22)
        Me.FromDateLabel.Text = "From"
        Me.FilterGroupBox.Controls.Add(Me.FromDateLabel)
        '
        'FromDatePicker
        '
        Me.FromDatePicker.Name = "FromDatePicker"
        Me.FromDatePicker.Location = New System.Drawing.Point(58, 24)
        Me.FromDatePicker.Size = New System.Drawing.Size(133, 26)
        Me.FromDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FromDatePicker.CustomFormat = "dd MMM yyyy"
        Me.FromDatePicker.TabIndex = 0
        Me.FilterGroupBox.Controls.Add(Me.FromDatePicker)
        '
        'ToDateLabel
        '
        Me.ToDateLabel.Name = "ToDateLabel"
        Me.ToDateLabel.Location = New System.Drawing.Point(205, 28)
        Me.ToDateLabel.Size = New System.Drawing.Size(25, 22)
        Me.ToDateLabel.Text = "To"
        Me.FilterGroupBox.Controls.Add(Me.ToDateLabel)
        '
        'ToDatePicker
        '
        Me.ToDatePicker.Name = "ToDatePicker"
        Me.ToDatePicker.Location = New System.Drawing.Point(235, 24)
        Me.ToDatePicker.Size = New System.Drawing.Size(133, 26)
        Me.ToDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ToDatePicker.CustomFormat = "dd MMM yyyy"
        Me.ToDatePicker.TabIndex = 1
        Me.FilterGroupBox.Controls.Add(Me.ToDatePicker)
        '
        'LatestRevisionCheckBox
        '
        Me.LatestRevisionCheckBox.Name = "LatestRevisionCheckBox"
        Me.LatestRevisionCheckBox.Location = New System.Drawing.Point(390, 25)
        Me.LatestRevisionCheckBox.Size = New System.Drawing.Size(220, 24)
        Me.LatestRevisionCheckBox.Text = "Latest revision only"
        Me.LatestRevisionCheckBox.Checked = True
        Me.LatestRevisionCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LatestRevisionCheckBox.TabIndex = 2
        Me.FilterGroupBox.Controls.Add(Me.LatestRevisionCheckBox)
        '
        'LoadInvoicesButton
        '
        Me.LoadInvoicesButton.Name = "LoadInvoicesButton"
        Me.LoadInvoicesButton.Location = New System.Drawing.Point(894, 22)
        Me.LoadInvoicesButton.Size = New System.Drawing.Size(142, 32)
        Me.LoadInvoicesButton.Text = "Load invoices"
        Me.LoadInvoicesButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LoadInvoicesButton.TabIndex = 3
        Me.LoadInvoicesButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.LoadInvoicesButton.ForeColor = System.Drawing.Color.White
        Me.LoadInvoicesButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FilterGroupBox.Controls.Add(Me.LoadInvoicesButton)
        '
        'ClearFiltersButton
        '
        Me.ClearFiltersButton.Name = "ClearFiltersButton"
        Me.ClearFiltersButton.Location = New System.Drawing.Point(1044, 22)
        Me.ClearFiltersButton.Size = New System.Drawing.Size(116, 32)
        Me.ClearFiltersButton.Text = "Clear filters"
        Me.ClearFiltersButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClearFiltersButton.TabIndex = 4
        Me.ClearFiltersButton.UseVisualStyleBackColor = True
        Me.FilterGroupBox.Controls.Add(Me.ClearFiltersButton)
        '
        'CompanyFilterLabel
        '
        Me.CompanyFilterLabel.Name = "CompanyFilterLabel"
        Me.CompanyFilterLabel.Location = New System.Drawing.Point(14, 62)
        Me.CompanyFilterLabel.Size = New System.Drawing.Size(180, 19)
        Me.CompanyFilterLabel.Text = "Source company"
        Me.FilterGroupBox.Controls.Add(Me.CompanyFilterLabel)
        '
        'CompanyFilterCombo
        '
        Me.CompanyFilterCombo.Name = "CompanyFilterCombo"
        Me.CompanyFilterCombo.Location = New System.Drawing.Point(14, 83)
        Me.CompanyFilterCombo.Size = New System.Drawing.Size(192, 26)
        Me.CompanyFilterCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CompanyFilterCombo.TabIndex = 5
        Me.FilterGroupBox.Controls.Add(Me.CompanyFilterCombo)
        Me.CompanyFilterCombo.Items.AddRange(New Object() {"All companies"})
        '
        'BranchFilterLabel
        '
        Me.BranchFilterLabel.Name = "BranchFilterLabel"
        Me.BranchFilterLabel.Location = New System.Drawing.Point(222, 62)
        Me.BranchFilterLabel.Size = New System.Drawing.Size(180, 19)
        Me.BranchFilterLabel.Text = "ERP branch"
        Me.FilterGroupBox.Controls.Add(Me.BranchFilterLabel)
        '
        'BranchFilterCombo
        '
        Me.BranchFilterCombo.Name = "BranchFilterCombo"
        Me.BranchFilterCombo.Location = New System.Drawing.Point(222, 83)
        Me.BranchFilterCombo.Size = New System.Drawing.Size(192, 26)
        Me.BranchFilterCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchFilterCombo.TabIndex = 6
        Me.FilterGroupBox.Controls.Add(Me.BranchFilterCombo)
        Me.BranchFilterCombo.Items.AddRange(New Object() {"All branches"})
        '
        'SearchLabel
        '
        Me.SearchLabel.Name = "SearchLabel"
        Me.SearchLabel.Location = New System.Drawing.Point(430, 62)
        Me.SearchLabel.Size = New System.Drawing.Size(700, 19)
        Me.SearchLabel.Text = "Search invoice number, customer, voucher or ERP number"
        Me.SearchLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilterGroupBox.Controls.Add(Me.SearchLabel)
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Name = "SearchTextBox"
        Me.SearchTextBox.Location = New System.Drawing.Point(430, 83)
        Me.SearchTextBox.Size = New System.Drawing.Size(730, 26)
        Me.SearchTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchTextBox.TabIndex = 7
        Me.SearchTextBox.MaxLength = 150
        Me.FilterGroupBox.Controls.Add(Me.SearchTextBox)
        '
        'InvoiceSplitContainer
        '
        Me.InvoiceSplitContainer.Name = "InvoiceSplitContainer"
        Me.InvoiceSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.InvoiceSplitContainer.Size = New System.Drawing.Size(1176, 570)
        Me.InvoiceSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InvoiceSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.InvoiceSplitContainer.SplitterDistance = 190
        Me.InvoiceSplitContainer.Panel1MinSize = 130
        Me.InvoiceSplitContainer.Panel2MinSize = 240
        Me.InvoiceSplitContainer.SplitterWidth = 7
        Me.InvoiceSplitContainer.TabIndex = 2
        '
        'InvoicesGroupBox
        '
        Me.InvoicesGroupBox.Name = "InvoicesGroupBox"
        Me.InvoicesGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.InvoicesGroupBox.Size = New System.Drawing.Size(1176, 225)
        Me.InvoicesGroupBox.Text = "Saved invoices"
        Me.InvoicesGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InvoicesGroupBox.Padding = New System.Windows.Forms.Padding(10)
        Me.InvoicesGroupBox.BackColor = System.Drawing.Color.White
        Me.InvoiceSplitContainer.Panel1.Controls.Add(Me.InvoicesGroupBox)
        '
        'SelectedInvoiceGroupBox
        '
        Me.SelectedInvoiceGroupBox.Name = "SelectedInvoiceGroupBox"
        Me.SelectedInvoiceGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.SelectedInvoiceGroupBox.Size = New System.Drawing.Size(1176, 338)
        Me.SelectedInvoiceGroupBox.Text = "Selected invoice"
        Me.SelectedInvoiceGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SelectedInvoiceGroupBox.Padding = New System.Windows.Forms.Padding(10)
        Me.SelectedInvoiceGroupBox.BackColor = System.Drawing.Color.White
        Me.InvoiceSplitContainer.Panel2.Controls.Add(Me.SelectedInvoiceGroupBox)
        '
        'DetailsTabControl
        '
        Me.DetailsTabControl.Name = "DetailsTabControl"
        Me.DetailsTabControl.Location = New System.Drawing.Point(10, 115)
        Me.DetailsTabControl.Size = New System.Drawing.Size(1156, 189)
        Me.DetailsTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailsTabControl.TabIndex = 1
        Me.SelectedInvoiceGroupBox.Controls.Add(Me.DetailsTabControl)
        '
        'HeaderTabPage
        '
        Me.HeaderTabPage.Name = "HeaderTabPage"
        Me.HeaderTabPage.Text = "Header details"
        Me.HeaderTabPage.Padding = New System.Windows.Forms.Padding(6)
        Me.HeaderTabPage.UseVisualStyleBackColor = True
        Me.DetailsTabControl.Controls.Add(Me.HeaderTabPage)
        '
        'ItemsTabPage
        '
        Me.ItemsTabPage.Name = "ItemsTabPage"
        Me.ItemsTabPage.Text = "Items"
        Me.ItemsTabPage.Padding = New System.Windows.Forms.Padding(6)
        Me.ItemsTabPage.UseVisualStyleBackColor = True
        Me.DetailsTabControl.Controls.Add(Me.ItemsTabPage)
        '
        'VATTabPage
        '
        Me.VATTabPage.Name = "VATTabPage"
        Me.VATTabPage.Text = "VAT breakdown"
        Me.VATTabPage.Padding = New System.Windows.Forms.Padding(6)
        Me.VATTabPage.UseVisualStyleBackColor = True
        Me.DetailsTabControl.Controls.Add(Me.VATTabPage)
        '
        'SelectionPanel
        '
        Me.SelectionPanel.Name = "SelectionPanel"
        Me.SelectionPanel.Location = New System.Drawing.Point(10, 27)
        Me.SelectionPanel.Size = New System.Drawing.Size(1156, 88)
        Me.SelectionPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.SelectionPanel.TabIndex = 0
        Me.SelectedInvoiceGroupBox.Controls.Add(Me.SelectionPanel)
        '
        'SelectedInvoiceLabel
        '
        Me.SelectedInvoiceLabel.Name = "SelectedInvoiceLabel"
        Me.SelectedInvoiceLabel.Location = New System.Drawing.Point(0, 0)
        Me.SelectedInvoiceLabel.Size = New System.Drawing.Size(1146, 26)
        Me.SelectedInvoiceLabel.Text = "Select an invoice to review its saved details."
        Me.SelectedInvoiceLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectedInvoiceLabel.AutoEllipsis = True
        Me.SelectedInvoiceLabel.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.SelectedInvoiceLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.SelectionPanel.Controls.Add(Me.SelectedInvoiceLabel)
        '
        'InvoiceUuidLabel
        '
        Me.InvoiceUuidLabel.Name = "InvoiceUuidLabel"
        Me.InvoiceUuidLabel.Location = New System.Drawing.Point(0, 31)
        Me.InvoiceUuidLabel.Size = New System.Drawing.Size(95, 22)
        Me.InvoiceUuidLabel.Text = "Invoice UUID"
        Me.SelectionPanel.Controls.Add(Me.InvoiceUuidLabel)
        '
        'InvoiceUuidTextBox
        '
        Me.InvoiceUuidTextBox.Name = "InvoiceUuidTextBox"
        Me.InvoiceUuidTextBox.Location = New System.Drawing.Point(100, 28)
        Me.InvoiceUuidTextBox.Size = New System.Drawing.Size(370, 26)
        Me.InvoiceUuidTextBox.ReadOnly = True
        Me.InvoiceUuidTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvoiceUuidTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.InvoiceUuidTextBox.TabIndex = 0
        Me.SelectionPanel.Controls.Add(Me.InvoiceUuidTextBox)
        '
        'SelectedTotalsLabel
        '
        Me.SelectedTotalsLabel.Name = "SelectedTotalsLabel"
        Me.SelectedTotalsLabel.Location = New System.Drawing.Point(0, 60)
        Me.SelectedTotalsLabel.Size = New System.Drawing.Size(1146, 23)
        Me.SelectedTotalsLabel.Text = ""
        Me.SelectedTotalsLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectedTotalsLabel.AutoEllipsis = True
        Me.SelectedTotalsLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.SelectionPanel.Controls.Add(Me.SelectedTotalsLabel)
        '
        'DetailStatusLabel
        '
        Me.DetailStatusLabel.Name = "DetailStatusLabel"
        Me.DetailStatusLabel.Location = New System.Drawing.Point(10, 306)
        Me.DetailStatusLabel.Size = New System.Drawing.Size(1156, 22)
        Me.DetailStatusLabel.Text = "No invoice selected."
        Me.DetailStatusLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DetailStatusLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.DetailStatusLabel.AutoEllipsis = True
        Me.SelectedInvoiceGroupBox.Controls.Add(Me.DetailStatusLabel)
        '
        'StatusLabel
        '
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Location = New System.Drawing.Point(0, 0)
        Me.StatusLabel.Size = New System.Drawing.Size(1176, 28)
        Me.StatusLabel.Text = "Choose the issue dates, then click Load invoices."
        Me.StatusLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StatusLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(61, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.StatusLabel.AutoEllipsis = True
        '
        'E_Invoice_Header_V1DataGridView
        '
        Me.E_Invoice_Header_V1DataGridView.Name = "E_Invoice_Header_V1DataGridView"
        Me.E_Invoice_Header_V1DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.E_Invoice_Header_V1DataGridView.Size = New System.Drawing.Size(1100, 180)
        Me.E_Invoice_Header_V1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.E_Invoice_Header_V1DataGridView.AutoGenerateColumns = False
        Me.E_Invoice_Header_V1DataGridView.ReadOnly = True
        Me.E_Invoice_Header_V1DataGridView.AllowUserToAddRows = False
        Me.E_Invoice_Header_V1DataGridView.AllowUserToDeleteRows = False
        Me.E_Invoice_Header_V1DataGridView.AllowUserToOrderColumns = True
        Me.E_Invoice_Header_V1DataGridView.AllowUserToResizeRows = False
        Me.E_Invoice_Header_V1DataGridView.MultiSelect = False
        Me.E_Invoice_Header_V1DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.E_Invoice_Header_V1DataGridView.RowHeadersVisible = False
        Me.E_Invoice_Header_V1DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.E_Invoice_Header_V1DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E_Invoice_Header_V1DataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.E_Invoice_Header_V1DataGridView.EnableHeadersVisualStyles = False
        Me.E_Invoice_Header_V1DataGridView.ColumnHeadersHeight = 34
        Me.E_Invoice_Header_V1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.E_Invoice_Header_V1DataGridView.TabIndex = 0
        Me.InvoicesGroupBox.Controls.Add(Me.E_Invoice_Header_V1DataGridView)
        '
        'Invoice list grid style.
        '
        Me.E_Invoice_Header_V1DataGridView.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.E_Invoice_Header_V1DataGridView.ColumnHeadersDefaultCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.E_Invoice_Header_V1DataGridView.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.E_Invoice_Header_V1DataGridView.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.E_Invoice_Header_V1DataGridView.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.E_Invoice_Header_V1DataGridView.DefaultCellStyle.NullValue = ""
        Me.E_Invoice_Header_V1DataGridView.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.E_Invoice_Header_V1DataGridView.RowTemplate.Height = 28
        Me.E_Invoice_Header_V1DataGridView.DataSource = Me.E_Invoice_Header_V1BindingSource
        Me.E_Invoice_Header_V1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94})
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "InvoiceUUID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Invoice UUID"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 100
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "RevisionNo"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Revision"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = True
        Me.DataGridViewTextBoxColumn2.Width = 65
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SourceCompanyKey"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SourceBranchKey"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Source Branch Key"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 100
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SourceDocumentType"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Source Document Type"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 100
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SourceInvoiceKey"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Source Invoice Key"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 100
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ERP_Branch"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = True
        Me.DataGridViewTextBoxColumn7.Width = 120
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ERP_VoucherType"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Voucher type"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = True
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ERP_Voucher"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = True
        Me.DataGridViewTextBoxColumn9.Width = 110
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ERP_VcNumber"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ERP no."
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = True
        Me.DataGridViewTextBoxColumn10.Width = 75
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "CreatedUtc"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Created Utc"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 100
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "InvoiceNumber"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Invoice number"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = True
        Me.DataGridViewTextBoxColumn12.Width = 140
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "IssueDate"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Issue date"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = True
        Me.DataGridViewTextBoxColumn13.Width = 110
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle.Format = "dd MMM yyyy"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "IssueTime"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Issue Time"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 100
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "SupplyDate"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Supply Date"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        Me.DataGridViewTextBoxColumn15.Width = 100
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "InvoiceTypeCode"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Invoice type"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = True
        Me.DataGridViewTextBoxColumn16.Width = 100
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "TransactionTypeCode"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Transaction type"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = True
        Me.DataGridViewTextBoxColumn17.Width = 150
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "DocumentCurrencyCode"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Currency"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = True
        Me.DataGridViewTextBoxColumn18.Width = 70
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "CustomizationID"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Customization ID"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        Me.DataGridViewTextBoxColumn19.Width = 100
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ProfileID"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Profile ID"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        Me.DataGridViewTextBoxColumn20.Width = 100
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "TaxScheme"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Tax Scheme"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        Me.DataGridViewTextBoxColumn21.Width = 100
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "PaymentMeansCode"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Payment Means Code"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        Me.DataGridViewTextBoxColumn22.Width = 100
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "SupplierLegalName"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Supplier Legal Name"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        Me.DataGridViewTextBoxColumn23.Width = 100
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "SupplierVATNumber"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Supplier VATNumber"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        Me.DataGridViewTextBoxColumn24.Width = 100
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "SupplierIdentifier"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Supplier Identifier"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        Me.DataGridViewTextBoxColumn25.Width = 100
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "SupplierIdentifierScheme"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Supplier Identifier Scheme"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        Me.DataGridViewTextBoxColumn26.Width = 100
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "SupplierStreet"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Supplier Street"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        Me.DataGridViewTextBoxColumn27.Width = 100
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "SupplierBlock"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Supplier Block"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Visible = False
        Me.DataGridViewTextBoxColumn28.Width = 100
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "SupplierBuilding"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Supplier Building"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        Me.DataGridViewTextBoxColumn29.Width = 100
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "SupplierRoom"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Supplier Room"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Visible = False
        Me.DataGridViewTextBoxColumn30.Width = 100
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "SupplierCity"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Supplier City"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Visible = False
        Me.DataGridViewTextBoxColumn31.Width = 100
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "SupplierCountryCode"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Supplier Country Code"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Visible = False
        Me.DataGridViewTextBoxColumn32.Width = 100
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "CustomerLegalName"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Customer"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Visible = True
        Me.DataGridViewTextBoxColumn33.Width = 200
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "CustomerVATNumber"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Customer VATNumber"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Visible = False
        Me.DataGridViewTextBoxColumn34.Width = 100
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "CustomerStreet"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Customer Street"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Visible = False
        Me.DataGridViewTextBoxColumn35.Width = 100
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "CustomerBlock"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Customer Block"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Visible = False
        Me.DataGridViewTextBoxColumn36.Width = 100
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "CustomerBuilding"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Customer Building"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Visible = False
        Me.DataGridViewTextBoxColumn37.Width = 100
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "CustomerRoom"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Customer Room"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Visible = False
        Me.DataGridViewTextBoxColumn38.Width = 100
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "CustomerCity"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Customer City"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Visible = False
        Me.DataGridViewTextBoxColumn39.Width = 100
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "CustomerCountryCode"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Customer Country Code"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Visible = False
        Me.DataGridViewTextBoxColumn40.Width = 100
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "DocumentDiscountAmount"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Document Discount Amount"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Visible = False
        Me.DataGridViewTextBoxColumn41.Width = 100
        Me.DataGridViewTextBoxColumn41.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn41.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "DocumentDiscountReason"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Document Discount Reason"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Visible = False
        Me.DataGridViewTextBoxColumn42.Width = 220
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "DocumentDiscountVATCategory"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Document Discount VATCategory"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Visible = False
        Me.DataGridViewTextBoxColumn43.Width = 100
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "DocumentDiscountVATRate"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Document Discount VATRate"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Visible = False
        Me.DataGridViewTextBoxColumn44.Width = 100
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "DocumentDiscountVATReasonCode"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Document Discount VATReason Code"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Visible = False
        Me.DataGridViewTextBoxColumn45.Width = 220
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "DocumentDiscountVATReason"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Document Discount VATReason"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Visible = False
        Me.DataGridViewTextBoxColumn46.Width = 220
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "DocumentChargeAmount"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Document Charge Amount"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Visible = False
        Me.DataGridViewTextBoxColumn47.Width = 100
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "DocumentChargeReasonCode"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Document Charge Reason Code"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Visible = False
        Me.DataGridViewTextBoxColumn48.Width = 220
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "DocumentChargeReason"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Document Charge Reason"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Visible = False
        Me.DataGridViewTextBoxColumn49.Width = 220
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "DocumentChargeVATCategory"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Document Charge VATCategory"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Visible = False
        Me.DataGridViewTextBoxColumn50.Width = 100
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "DocumentChargeVATRate"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Document Charge VATRate"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        Me.DataGridViewTextBoxColumn51.Visible = False
        Me.DataGridViewTextBoxColumn51.Width = 100
        Me.DataGridViewTextBoxColumn51.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn51.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "DocumentChargeVATReasonCode"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Document Charge VATReason Code"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Visible = False
        Me.DataGridViewTextBoxColumn52.Width = 220
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "DocumentChargeVATReason"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Document Charge VATReason"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Visible = False
        Me.DataGridViewTextBoxColumn53.Width = 220
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "LineNetTotal"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Line Net Total"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Visible = False
        Me.DataGridViewTextBoxColumn54.Width = 100
        Me.DataGridViewTextBoxColumn54.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn54.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "TaxExclusiveTotal"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Net excl. VAT"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Visible = True
        Me.DataGridViewTextBoxColumn55.Width = 100
        Me.DataGridViewTextBoxColumn55.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn55.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "VATTotal"
        Me.DataGridViewTextBoxColumn56.HeaderText = "VAT total"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Visible = True
        Me.DataGridViewTextBoxColumn56.Width = 100
        Me.DataGridViewTextBoxColumn56.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn56.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "TaxInclusiveTotal"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Tax Inclusive Total"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Visible = False
        Me.DataGridViewTextBoxColumn57.Width = 100
        Me.DataGridViewTextBoxColumn57.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn57.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "PrepaidAmount"
        Me.DataGridViewTextBoxColumn58.HeaderText = "Prepaid Amount"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Visible = False
        Me.DataGridViewTextBoxColumn58.Width = 100
        Me.DataGridViewTextBoxColumn58.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn58.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "PayableRoundingAmount"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Payable Rounding Amount"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        Me.DataGridViewTextBoxColumn59.Visible = False
        Me.DataGridViewTextBoxColumn59.Width = 100
        Me.DataGridViewTextBoxColumn59.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn59.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "PayableAmount"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Payable"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        Me.DataGridViewTextBoxColumn60.Visible = True
        Me.DataGridViewTextBoxColumn60.Width = 100
        Me.DataGridViewTextBoxColumn60.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn60.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "OriginalInvoiceNumber"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Original Invoice Number"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        Me.DataGridViewTextBoxColumn61.Visible = False
        Me.DataGridViewTextBoxColumn61.Width = 100
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "OriginalInvoiceUUID"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Original Invoice UUID"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        Me.DataGridViewTextBoxColumn62.Visible = False
        Me.DataGridViewTextBoxColumn62.Width = 100
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "OriginalInvoiceIssueDate"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Original Invoice Issue Date"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        Me.DataGridViewTextBoxColumn63.Visible = False
        Me.DataGridViewTextBoxColumn63.Width = 100
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "AdjustmentReasonCode"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Adjustment Reason Code"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.Visible = False
        Me.DataGridViewTextBoxColumn64.Width = 220
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "PrepaymentDocumentNumber"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Prepayment Document Number"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        Me.DataGridViewTextBoxColumn65.Visible = False
        Me.DataGridViewTextBoxColumn65.Width = 100
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "PrepaymentInvoiceUUID"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Prepayment Invoice UUID"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        Me.DataGridViewTextBoxColumn66.Visible = False
        Me.DataGridViewTextBoxColumn66.Width = 100
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "PrepaymentIssueDate"
        Me.DataGridViewTextBoxColumn67.HeaderText = "Prepayment Issue Date"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        Me.DataGridViewTextBoxColumn67.Visible = False
        Me.DataGridViewTextBoxColumn67.Width = 100
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "PrepaymentIssueTime"
        Me.DataGridViewTextBoxColumn68.HeaderText = "Prepayment Issue Time"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        Me.DataGridViewTextBoxColumn68.Visible = False
        Me.DataGridViewTextBoxColumn68.Width = 100
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "PrepaymentDocumentTypeCode"
        Me.DataGridViewTextBoxColumn69.HeaderText = "Prepayment Document Type Code"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        Me.DataGridViewTextBoxColumn69.Visible = False
        Me.DataGridViewTextBoxColumn69.Width = 100
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "PrepaymentTaxableAmount"
        Me.DataGridViewTextBoxColumn70.HeaderText = "Prepayment Taxable Amount"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        Me.DataGridViewTextBoxColumn70.Visible = False
        Me.DataGridViewTextBoxColumn70.Width = 100
        Me.DataGridViewTextBoxColumn70.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn70.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "PrepaymentVATAmount"
        Me.DataGridViewTextBoxColumn71.HeaderText = "Prepayment VATAmount"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        Me.DataGridViewTextBoxColumn71.Visible = False
        Me.DataGridViewTextBoxColumn71.Width = 100
        Me.DataGridViewTextBoxColumn71.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn71.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "PrepaymentVATCategory"
        Me.DataGridViewTextBoxColumn72.HeaderText = "Prepayment VATCategory"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        Me.DataGridViewTextBoxColumn72.Visible = False
        Me.DataGridViewTextBoxColumn72.Width = 100
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "PrepaymentVATRate"
        Me.DataGridViewTextBoxColumn73.HeaderText = "Prepayment VATRate"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        Me.DataGridViewTextBoxColumn73.Visible = False
        Me.DataGridViewTextBoxColumn73.Width = 100
        Me.DataGridViewTextBoxColumn73.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn73.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "IssueUtcOffsetMinutes"
        Me.DataGridViewTextBoxColumn74.HeaderText = "Issue Utc Offset Minutes"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        Me.DataGridViewTextBoxColumn74.Visible = False
        Me.DataGridViewTextBoxColumn74.Width = 100
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "PrepaymentIssueUtcOffsetMinutes"
        Me.DataGridViewTextBoxColumn75.HeaderText = "Prepayment Issue Utc Offset Minutes"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        Me.DataGridViewTextBoxColumn75.Visible = False
        Me.DataGridViewTextBoxColumn75.Width = 100
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "CustomerIdentifier"
        Me.DataGridViewTextBoxColumn76.HeaderText = "Customer Identifier"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        Me.DataGridViewTextBoxColumn76.Visible = False
        Me.DataGridViewTextBoxColumn76.Width = 100
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "CustomerIdentifierScheme"
        Me.DataGridViewTextBoxColumn77.HeaderText = "Customer Identifier Scheme"
        Me.DataGridViewTextBoxColumn77.ReadOnly = True
        Me.DataGridViewTextBoxColumn77.Visible = False
        Me.DataGridViewTextBoxColumn77.Width = 100
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "PaymentDate"
        Me.DataGridViewTextBoxColumn78.HeaderText = "Payment Date"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        Me.DataGridViewTextBoxColumn78.Visible = False
        Me.DataGridViewTextBoxColumn78.Width = 100
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "InvoicePeriodStartDate"
        Me.DataGridViewTextBoxColumn79.HeaderText = "Invoice Period Start Date"
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        Me.DataGridViewTextBoxColumn79.Visible = False
        Me.DataGridViewTextBoxColumn79.Width = 100
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "InvoicePeriodEndDate"
        Me.DataGridViewTextBoxColumn80.HeaderText = "Invoice Period End Date"
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        Me.DataGridViewTextBoxColumn80.Visible = False
        Me.DataGridViewTextBoxColumn80.Width = 100
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "TaxCurrencyCode"
        Me.DataGridViewTextBoxColumn81.HeaderText = "Tax Currency Code"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        Me.DataGridViewTextBoxColumn81.Visible = False
        Me.DataGridViewTextBoxColumn81.Width = 100
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "CurrencyExchangeRate"
        Me.DataGridViewTextBoxColumn82.HeaderText = "Currency Exchange Rate"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        Me.DataGridViewTextBoxColumn82.Visible = False
        Me.DataGridViewTextBoxColumn82.Width = 100
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "VATTotalBHD"
        Me.DataGridViewTextBoxColumn83.HeaderText = "VATTotal BHD"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        Me.DataGridViewTextBoxColumn83.Visible = False
        Me.DataGridViewTextBoxColumn83.Width = 100
        Me.DataGridViewTextBoxColumn83.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn83.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "TaxInclusiveTotalBHD"
        Me.DataGridViewTextBoxColumn84.HeaderText = "Tax Inclusive Total BHD"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        Me.DataGridViewTextBoxColumn84.Visible = False
        Me.DataGridViewTextBoxColumn84.Width = 100
        Me.DataGridViewTextBoxColumn84.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn84.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "ThirdPartyName"
        Me.DataGridViewTextBoxColumn85.HeaderText = "Third Party Name"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        Me.DataGridViewTextBoxColumn85.Visible = False
        Me.DataGridViewTextBoxColumn85.Width = 100
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "ThirdPartyVATNumber"
        Me.DataGridViewTextBoxColumn86.HeaderText = "Third Party VATNumber"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        Me.DataGridViewTextBoxColumn86.Visible = False
        Me.DataGridViewTextBoxColumn86.Width = 100
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "ThirdPartyTIN"
        Me.DataGridViewTextBoxColumn87.HeaderText = "Third Party TIN"
        Me.DataGridViewTextBoxColumn87.ReadOnly = True
        Me.DataGridViewTextBoxColumn87.Visible = False
        Me.DataGridViewTextBoxColumn87.Width = 100
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "ThirdPartyIdentifierScheme"
        Me.DataGridViewTextBoxColumn88.HeaderText = "Third Party Identifier Scheme"
        Me.DataGridViewTextBoxColumn88.ReadOnly = True
        Me.DataGridViewTextBoxColumn88.Visible = False
        Me.DataGridViewTextBoxColumn88.Width = 100
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "ThirdPartyStreet"
        Me.DataGridViewTextBoxColumn89.HeaderText = "Third Party Street"
        Me.DataGridViewTextBoxColumn89.ReadOnly = True
        Me.DataGridViewTextBoxColumn89.Visible = False
        Me.DataGridViewTextBoxColumn89.Width = 100
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "ThirdPartyBlock"
        Me.DataGridViewTextBoxColumn90.HeaderText = "Third Party Block"
        Me.DataGridViewTextBoxColumn90.ReadOnly = True
        Me.DataGridViewTextBoxColumn90.Visible = False
        Me.DataGridViewTextBoxColumn90.Width = 100
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "ThirdPartyBuilding"
        Me.DataGridViewTextBoxColumn91.HeaderText = "Third Party Building"
        Me.DataGridViewTextBoxColumn91.ReadOnly = True
        Me.DataGridViewTextBoxColumn91.Visible = False
        Me.DataGridViewTextBoxColumn91.Width = 100
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "ThirdPartyRoom"
        Me.DataGridViewTextBoxColumn92.HeaderText = "Third Party Room"
        Me.DataGridViewTextBoxColumn92.ReadOnly = True
        Me.DataGridViewTextBoxColumn92.Visible = False
        Me.DataGridViewTextBoxColumn92.Width = 100
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "ThirdPartyCity"
        Me.DataGridViewTextBoxColumn93.HeaderText = "Third Party City"
        Me.DataGridViewTextBoxColumn93.ReadOnly = True
        Me.DataGridViewTextBoxColumn93.Visible = False
        Me.DataGridViewTextBoxColumn93.Width = 100
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "ThirdPartyCountryCode"
        Me.DataGridViewTextBoxColumn94.HeaderText = "Third Party Country Code"
        Me.DataGridViewTextBoxColumn94.ReadOnly = True
        Me.DataGridViewTextBoxColumn94.Visible = False
        Me.DataGridViewTextBoxColumn94.Width = 100
        Me.DataGridViewTextBoxColumn12.DisplayIndex = 0
        Me.DataGridViewTextBoxColumn13.DisplayIndex = 1
        Me.DataGridViewTextBoxColumn2.DisplayIndex = 2
        Me.DataGridViewTextBoxColumn7.DisplayIndex = 3
        Me.DataGridViewTextBoxColumn9.DisplayIndex = 4
        Me.DataGridViewTextBoxColumn10.DisplayIndex = 5
        Me.DataGridViewTextBoxColumn33.DisplayIndex = 6
        Me.DataGridViewTextBoxColumn18.DisplayIndex = 7
        Me.DataGridViewTextBoxColumn60.DisplayIndex = 8
        Me.DataGridViewTextBoxColumn56.DisplayIndex = 9
        Me.DataGridViewTextBoxColumn55.DisplayIndex = 10
        Me.DataGridViewTextBoxColumn3.DisplayIndex = 11
        Me.DataGridViewTextBoxColumn8.DisplayIndex = 12
        Me.DataGridViewTextBoxColumn16.DisplayIndex = 13
        Me.DataGridViewTextBoxColumn17.DisplayIndex = 14
        '
        'E_Invoice_Items_V1DataGridView
        '
        Me.E_Invoice_Items_V1DataGridView.Name = "E_Invoice_Items_V1DataGridView"
        Me.E_Invoice_Items_V1DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.E_Invoice_Items_V1DataGridView.Size = New System.Drawing.Size(1100, 180)
        Me.E_Invoice_Items_V1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.E_Invoice_Items_V1DataGridView.AutoGenerateColumns = False
        Me.E_Invoice_Items_V1DataGridView.ReadOnly = True
        Me.E_Invoice_Items_V1DataGridView.AllowUserToAddRows = False
        Me.E_Invoice_Items_V1DataGridView.AllowUserToDeleteRows = False
        Me.E_Invoice_Items_V1DataGridView.AllowUserToOrderColumns = True
        Me.E_Invoice_Items_V1DataGridView.AllowUserToResizeRows = False
        Me.E_Invoice_Items_V1DataGridView.MultiSelect = False
        Me.E_Invoice_Items_V1DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.E_Invoice_Items_V1DataGridView.RowHeadersVisible = False
        Me.E_Invoice_Items_V1DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.E_Invoice_Items_V1DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E_Invoice_Items_V1DataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.E_Invoice_Items_V1DataGridView.EnableHeadersVisualStyles = False
        Me.E_Invoice_Items_V1DataGridView.ColumnHeadersHeight = 34
        Me.E_Invoice_Items_V1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.E_Invoice_Items_V1DataGridView.TabIndex = 0
        Me.ItemsTabPage.Controls.Add(Me.E_Invoice_Items_V1DataGridView)
        '
        'Item details grid style.
        '
        Me.E_Invoice_Items_V1DataGridView.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.E_Invoice_Items_V1DataGridView.ColumnHeadersDefaultCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.E_Invoice_Items_V1DataGridView.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.E_Invoice_Items_V1DataGridView.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.E_Invoice_Items_V1DataGridView.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.E_Invoice_Items_V1DataGridView.DefaultCellStyle.NullValue = ""
        Me.E_Invoice_Items_V1DataGridView.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.E_Invoice_Items_V1DataGridView.RowTemplate.Height = 28
        Me.E_Invoice_Items_V1DataGridView.DataSource = Me.E_Invoice_Items_V1BindingSource
        Me.E_Invoice_Items_V1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119})
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "InvoiceUUID"
        Me.DataGridViewTextBoxColumn95.HeaderText = "Invoice UUID"
        Me.DataGridViewTextBoxColumn95.ReadOnly = True
        Me.DataGridViewTextBoxColumn95.Visible = False
        Me.DataGridViewTextBoxColumn95.Width = 100
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "RevisionNo"
        Me.DataGridViewTextBoxColumn96.HeaderText = "Revision"
        Me.DataGridViewTextBoxColumn96.ReadOnly = True
        Me.DataGridViewTextBoxColumn96.Visible = False
        Me.DataGridViewTextBoxColumn96.Width = 75
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "ERP_Branch"
        Me.DataGridViewTextBoxColumn97.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn97.ReadOnly = True
        Me.DataGridViewTextBoxColumn97.Visible = False
        Me.DataGridViewTextBoxColumn97.Width = 100
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "ERP_VoucherType"
        Me.DataGridViewTextBoxColumn98.HeaderText = "Voucher type"
        Me.DataGridViewTextBoxColumn98.ReadOnly = True
        Me.DataGridViewTextBoxColumn98.Visible = False
        Me.DataGridViewTextBoxColumn98.Width = 150
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "ERP_Voucher"
        Me.DataGridViewTextBoxColumn99.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn99.ReadOnly = True
        Me.DataGridViewTextBoxColumn99.Visible = False
        Me.DataGridViewTextBoxColumn99.Width = 150
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "ERP_VcNumber"
        Me.DataGridViewTextBoxColumn100.HeaderText = "ERP no."
        Me.DataGridViewTextBoxColumn100.ReadOnly = True
        Me.DataGridViewTextBoxColumn100.Visible = False
        Me.DataGridViewTextBoxColumn100.Width = 100
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "SourceLineUUID"
        Me.DataGridViewTextBoxColumn101.HeaderText = "Source Line UUID"
        Me.DataGridViewTextBoxColumn101.ReadOnly = True
        Me.DataGridViewTextBoxColumn101.Visible = False
        Me.DataGridViewTextBoxColumn101.Width = 100
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "LineID"
        Me.DataGridViewTextBoxColumn102.HeaderText = "Line ID"
        Me.DataGridViewTextBoxColumn102.ReadOnly = True
        Me.DataGridViewTextBoxColumn102.Visible = True
        Me.DataGridViewTextBoxColumn102.Width = 75
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "LineNumber"
        Me.DataGridViewTextBoxColumn103.HeaderText = "Line no."
        Me.DataGridViewTextBoxColumn103.ReadOnly = True
        Me.DataGridViewTextBoxColumn103.Visible = True
        Me.DataGridViewTextBoxColumn103.Width = 65
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "ItemName"
        Me.DataGridViewTextBoxColumn104.HeaderText = "Item / service"
        Me.DataGridViewTextBoxColumn104.ReadOnly = True
        Me.DataGridViewTextBoxColumn104.Visible = True
        Me.DataGridViewTextBoxColumn104.Width = 240
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "Quantity"
        Me.DataGridViewTextBoxColumn105.HeaderText = "Quantity"
        Me.DataGridViewTextBoxColumn105.ReadOnly = True
        Me.DataGridViewTextBoxColumn105.Visible = True
        Me.DataGridViewTextBoxColumn105.Width = 85
        Me.DataGridViewTextBoxColumn105.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn105.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "UnitCode"
        Me.DataGridViewTextBoxColumn106.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn106.ReadOnly = True
        Me.DataGridViewTextBoxColumn106.Visible = True
        Me.DataGridViewTextBoxColumn106.Width = 65
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "UnitPrice"
        Me.DataGridViewTextBoxColumn107.HeaderText = "Unit price"
        Me.DataGridViewTextBoxColumn107.ReadOnly = True
        Me.DataGridViewTextBoxColumn107.Visible = True
        Me.DataGridViewTextBoxColumn107.Width = 95
        Me.DataGridViewTextBoxColumn107.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn107.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "DiscountAmount"
        Me.DataGridViewTextBoxColumn108.HeaderText = "Discount Amount"
        Me.DataGridViewTextBoxColumn108.ReadOnly = True
        Me.DataGridViewTextBoxColumn108.Visible = True
        Me.DataGridViewTextBoxColumn108.Width = 100
        Me.DataGridViewTextBoxColumn108.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn108.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "DiscountReason"
        Me.DataGridViewTextBoxColumn109.HeaderText = "Discount Reason"
        Me.DataGridViewTextBoxColumn109.ReadOnly = True
        Me.DataGridViewTextBoxColumn109.Visible = True
        Me.DataGridViewTextBoxColumn109.Width = 220
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "ChargeAmount"
        Me.DataGridViewTextBoxColumn110.HeaderText = "Charge Amount"
        Me.DataGridViewTextBoxColumn110.ReadOnly = True
        Me.DataGridViewTextBoxColumn110.Visible = True
        Me.DataGridViewTextBoxColumn110.Width = 100
        Me.DataGridViewTextBoxColumn110.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn110.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "ChargeReasonCode"
        Me.DataGridViewTextBoxColumn111.HeaderText = "Charge Reason Code"
        Me.DataGridViewTextBoxColumn111.ReadOnly = True
        Me.DataGridViewTextBoxColumn111.Visible = True
        Me.DataGridViewTextBoxColumn111.Width = 220
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "ChargeReason"
        Me.DataGridViewTextBoxColumn112.HeaderText = "Charge Reason"
        Me.DataGridViewTextBoxColumn112.ReadOnly = True
        Me.DataGridViewTextBoxColumn112.Visible = True
        Me.DataGridViewTextBoxColumn112.Width = 220
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "VATCategory"
        Me.DataGridViewTextBoxColumn113.HeaderText = "VAT category"
        Me.DataGridViewTextBoxColumn113.ReadOnly = True
        Me.DataGridViewTextBoxColumn113.Visible = True
        Me.DataGridViewTextBoxColumn113.Width = 100
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "VATRate"
        Me.DataGridViewTextBoxColumn114.HeaderText = "VAT %"
        Me.DataGridViewTextBoxColumn114.ReadOnly = True
        Me.DataGridViewTextBoxColumn114.Visible = True
        Me.DataGridViewTextBoxColumn114.Width = 75
        Me.DataGridViewTextBoxColumn114.DefaultCellStyle.Format = "N2"
        Me.DataGridViewTextBoxColumn114.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "TaxExemptionReasonCode"
        Me.DataGridViewTextBoxColumn115.HeaderText = "Exemption reason code"
        Me.DataGridViewTextBoxColumn115.ReadOnly = True
        Me.DataGridViewTextBoxColumn115.Visible = True
        Me.DataGridViewTextBoxColumn115.Width = 220
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "TaxExemptionReason"
        Me.DataGridViewTextBoxColumn116.HeaderText = "Exemption reason"
        Me.DataGridViewTextBoxColumn116.ReadOnly = True
        Me.DataGridViewTextBoxColumn116.Visible = True
        Me.DataGridViewTextBoxColumn116.Width = 220
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "NetAmount"
        Me.DataGridViewTextBoxColumn117.HeaderText = "Net amount"
        Me.DataGridViewTextBoxColumn117.ReadOnly = True
        Me.DataGridViewTextBoxColumn117.Visible = True
        Me.DataGridViewTextBoxColumn117.Width = 100
        Me.DataGridViewTextBoxColumn117.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn117.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "VATAmount"
        Me.DataGridViewTextBoxColumn118.HeaderText = "VAT amount"
        Me.DataGridViewTextBoxColumn118.ReadOnly = True
        Me.DataGridViewTextBoxColumn118.Visible = True
        Me.DataGridViewTextBoxColumn118.Width = 100
        Me.DataGridViewTextBoxColumn118.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn118.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "GrossAmount"
        Me.DataGridViewTextBoxColumn119.HeaderText = "Gross incl. VAT"
        Me.DataGridViewTextBoxColumn119.ReadOnly = True
        Me.DataGridViewTextBoxColumn119.Visible = True
        Me.DataGridViewTextBoxColumn119.Width = 100
        Me.DataGridViewTextBoxColumn119.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn119.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn103.DisplayIndex = 0
        Me.DataGridViewTextBoxColumn104.DisplayIndex = 1
        Me.DataGridViewTextBoxColumn105.DisplayIndex = 2
        Me.DataGridViewTextBoxColumn106.DisplayIndex = 3
        Me.DataGridViewTextBoxColumn107.DisplayIndex = 4
        Me.DataGridViewTextBoxColumn108.DisplayIndex = 5
        Me.DataGridViewTextBoxColumn117.DisplayIndex = 6
        Me.DataGridViewTextBoxColumn118.DisplayIndex = 7
        Me.DataGridViewTextBoxColumn119.DisplayIndex = 8
        Me.DataGridViewTextBoxColumn113.DisplayIndex = 9
        Me.DataGridViewTextBoxColumn114.DisplayIndex = 10
        Me.DataGridViewTextBoxColumn110.DisplayIndex = 11
        Me.DataGridViewTextBoxColumn102.DisplayIndex = 12
        Me.DataGridViewTextBoxColumn109.DisplayIndex = 13
        Me.DataGridViewTextBoxColumn111.DisplayIndex = 14
        Me.DataGridViewTextBoxColumn112.DisplayIndex = 15
        Me.DataGridViewTextBoxColumn115.DisplayIndex = 16
        Me.DataGridViewTextBoxColumn116.DisplayIndex = 17
        '
        'E_Invoice_VATBreakdown_V1DataGridView
        '
        Me.E_Invoice_VATBreakdown_V1DataGridView.Name = "E_Invoice_VATBreakdown_V1DataGridView"
        Me.E_Invoice_VATBreakdown_V1DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.E_Invoice_VATBreakdown_V1DataGridView.Size = New System.Drawing.Size(1100, 180)
        Me.E_Invoice_VATBreakdown_V1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.E_Invoice_VATBreakdown_V1DataGridView.AutoGenerateColumns = False
        Me.E_Invoice_VATBreakdown_V1DataGridView.ReadOnly = True
        Me.E_Invoice_VATBreakdown_V1DataGridView.AllowUserToAddRows = False
        Me.E_Invoice_VATBreakdown_V1DataGridView.AllowUserToDeleteRows = False
        Me.E_Invoice_VATBreakdown_V1DataGridView.AllowUserToOrderColumns = True
        Me.E_Invoice_VATBreakdown_V1DataGridView.AllowUserToResizeRows = False
        Me.E_Invoice_VATBreakdown_V1DataGridView.MultiSelect = False
        Me.E_Invoice_VATBreakdown_V1DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.E_Invoice_VATBreakdown_V1DataGridView.RowHeadersVisible = False
        Me.E_Invoice_VATBreakdown_V1DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.E_Invoice_VATBreakdown_V1DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E_Invoice_VATBreakdown_V1DataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.E_Invoice_VATBreakdown_V1DataGridView.EnableHeadersVisualStyles = False
        Me.E_Invoice_VATBreakdown_V1DataGridView.ColumnHeadersHeight = 34
        Me.E_Invoice_VATBreakdown_V1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.E_Invoice_VATBreakdown_V1DataGridView.TabIndex = 0
        Me.VATTabPage.Controls.Add(Me.E_Invoice_VATBreakdown_V1DataGridView)
        '
        'VAT breakdown grid style.
        '
        Me.E_Invoice_VATBreakdown_V1DataGridView.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.E_Invoice_VATBreakdown_V1DataGridView.ColumnHeadersDefaultCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.E_Invoice_VATBreakdown_V1DataGridView.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.E_Invoice_VATBreakdown_V1DataGridView.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.E_Invoice_VATBreakdown_V1DataGridView.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.E_Invoice_VATBreakdown_V1DataGridView.DefaultCellStyle.NullValue = ""
        Me.E_Invoice_VATBreakdown_V1DataGridView.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.E_Invoice_VATBreakdown_V1DataGridView.RowTemplate.Height = 28
        Me.E_Invoice_VATBreakdown_V1DataGridView.DataSource = Me.E_Invoice_VATBreakdown_V1BindingSource
        Me.E_Invoice_VATBreakdown_V1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128})
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "VATBreakdownID"
        Me.DataGridViewTextBoxColumn120.HeaderText = "VATBreakdown ID"
        Me.DataGridViewTextBoxColumn120.ReadOnly = True
        Me.DataGridViewTextBoxColumn120.Visible = False
        Me.DataGridViewTextBoxColumn120.Width = 100
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "InvoiceUUID"
        Me.DataGridViewTextBoxColumn121.HeaderText = "Invoice UUID"
        Me.DataGridViewTextBoxColumn121.ReadOnly = True
        Me.DataGridViewTextBoxColumn121.Visible = False
        Me.DataGridViewTextBoxColumn121.Width = 100
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "RevisionNo"
        Me.DataGridViewTextBoxColumn122.HeaderText = "Revision"
        Me.DataGridViewTextBoxColumn122.ReadOnly = True
        Me.DataGridViewTextBoxColumn122.Visible = False
        Me.DataGridViewTextBoxColumn122.Width = 75
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "VATCategory"
        Me.DataGridViewTextBoxColumn123.HeaderText = "VAT category"
        Me.DataGridViewTextBoxColumn123.ReadOnly = True
        Me.DataGridViewTextBoxColumn123.Visible = True
        Me.DataGridViewTextBoxColumn123.Width = 100
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "VATRate"
        Me.DataGridViewTextBoxColumn124.HeaderText = "VAT %"
        Me.DataGridViewTextBoxColumn124.ReadOnly = True
        Me.DataGridViewTextBoxColumn124.Visible = True
        Me.DataGridViewTextBoxColumn124.Width = 75
        Me.DataGridViewTextBoxColumn124.DefaultCellStyle.Format = "N2"
        Me.DataGridViewTextBoxColumn124.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "TaxableAmount"
        Me.DataGridViewTextBoxColumn125.HeaderText = "Taxable amount"
        Me.DataGridViewTextBoxColumn125.ReadOnly = True
        Me.DataGridViewTextBoxColumn125.Visible = True
        Me.DataGridViewTextBoxColumn125.Width = 100
        Me.DataGridViewTextBoxColumn125.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn125.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "VATAmount"
        Me.DataGridViewTextBoxColumn126.HeaderText = "VAT amount"
        Me.DataGridViewTextBoxColumn126.ReadOnly = True
        Me.DataGridViewTextBoxColumn126.Visible = True
        Me.DataGridViewTextBoxColumn126.Width = 100
        Me.DataGridViewTextBoxColumn126.DefaultCellStyle.Format = "N3"
        Me.DataGridViewTextBoxColumn126.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "TaxExemptionReasonCode"
        Me.DataGridViewTextBoxColumn127.HeaderText = "Exemption reason code"
        Me.DataGridViewTextBoxColumn127.ReadOnly = True
        Me.DataGridViewTextBoxColumn127.Visible = True
        Me.DataGridViewTextBoxColumn127.Width = 220
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "TaxExemptionReason"
        Me.DataGridViewTextBoxColumn128.HeaderText = "Exemption reason"
        Me.DataGridViewTextBoxColumn128.ReadOnly = True
        Me.DataGridViewTextBoxColumn128.Visible = True
        Me.DataGridViewTextBoxColumn128.Width = 220
        '
        'HeaderDetailsDataGridView
        '
        Me.HeaderDetailsDataGridView.Name = "HeaderDetailsDataGridView"
        Me.HeaderDetailsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.HeaderDetailsDataGridView.Size = New System.Drawing.Size(1100, 180)
        Me.HeaderDetailsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HeaderDetailsDataGridView.AutoGenerateColumns = False
        Me.HeaderDetailsDataGridView.ReadOnly = True
        Me.HeaderDetailsDataGridView.AllowUserToAddRows = False
        Me.HeaderDetailsDataGridView.AllowUserToDeleteRows = False
        Me.HeaderDetailsDataGridView.AllowUserToOrderColumns = True
        Me.HeaderDetailsDataGridView.AllowUserToResizeRows = False
        Me.HeaderDetailsDataGridView.MultiSelect = False
        Me.HeaderDetailsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HeaderDetailsDataGridView.RowHeadersVisible = False
        Me.HeaderDetailsDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.HeaderDetailsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HeaderDetailsDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.HeaderDetailsDataGridView.EnableHeadersVisualStyles = False
        Me.HeaderDetailsDataGridView.ColumnHeadersHeight = 34
        Me.HeaderDetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.HeaderDetailsDataGridView.TabIndex = 0
        Me.HeaderTabPage.Controls.Add(Me.HeaderDetailsDataGridView)
        '
        'Header details grid style.
        '
        Me.HeaderDetailsDataGridView.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.HeaderDetailsDataGridView.ColumnHeadersDefaultCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.HeaderDetailsDataGridView.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HeaderDetailsDataGridView.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.HeaderDetailsDataGridView.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.HeaderDetailsDataGridView.DefaultCellStyle.NullValue = ""
        Me.HeaderDetailsDataGridView.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.HeaderDetailsDataGridView.RowTemplate.Height = 28
        '
        'HeaderFieldColumn
        '
        Me.HeaderFieldColumn.Name = "HeaderFieldColumn"
        Me.HeaderFieldColumn.DataPropertyName = "Field"
        Me.HeaderFieldColumn.HeaderText = "Field"
        Me.HeaderFieldColumn.ReadOnly = True
        Me.HeaderFieldColumn.Width = 280
        '
        'HeaderValueColumn
        '
        Me.HeaderValueColumn.Name = "HeaderValueColumn"
        Me.HeaderValueColumn.DataPropertyName = "Value"
        Me.HeaderValueColumn.HeaderText = "Value"
        Me.HeaderValueColumn.ReadOnly = True
        Me.HeaderValueColumn.Width = 700
        Me.HeaderValueColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.HeaderDetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HeaderFieldColumn, Me.HeaderValueColumn})
        Me.MainLayout.Controls.Add(Me.TitlePanel, 0, 0)
        Me.MainLayout.Controls.Add(Me.FilterGroupBox, 0, 1)
        Me.MainLayout.Controls.Add(Me.InvoiceSplitContainer, 0, 2)
        Me.MainLayout.Controls.Add(Me.StatusLabel, 0, 3)
        '
        'E_Invoice_MainFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 820)
        Me.MinimumSize = New System.Drawing.Size(1040, 740)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Controls.Add(Me.MainLayout)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "E_Invoice_MainFrm"
        Me.Text = "E-Invoice | Pilot workspace"
        CType(Me.HeaderDetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderDetailsDataGridView.ResumeLayout(False)
        CType(Me.E_Invoice_VATBreakdown_V1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.E_Invoice_VATBreakdown_V1DataGridView.ResumeLayout(False)
        CType(Me.E_Invoice_Items_V1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.E_Invoice_Items_V1DataGridView.ResumeLayout(False)
        CType(Me.E_Invoice_Header_V1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.E_Invoice_Header_V1DataGridView.ResumeLayout(False)
        Me.SelectionPanel.ResumeLayout(False)
        Me.VATTabPage.ResumeLayout(False)
        Me.ItemsTabPage.ResumeLayout(False)
        Me.HeaderTabPage.ResumeLayout(False)
        Me.DetailsTabControl.ResumeLayout(False)
        Me.SelectedInvoiceGroupBox.ResumeLayout(False)
        Me.InvoicesGroupBox.ResumeLayout(False)
        Me.InvoiceSplitContainer.ResumeLayout(False)
        Me.FilterGroupBox.ResumeLayout(False)
        Me.TitlePanel.ResumeLayout(False)
        Me.MainLayout.ResumeLayout(False)
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Invoice_Header_V1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Invoice_Items_V1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Invoice_VATBreakdown_V1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
End Namespace
