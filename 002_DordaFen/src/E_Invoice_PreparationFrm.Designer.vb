Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class E_Invoice_PreparationFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.IntroLabel = New System.Windows.Forms.Label()
        Me.WorkTabs = New System.Windows.Forms.TabControl()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.FieldsTab = New System.Windows.Forms.TabPage()
        Me.ItemsTab = New System.Windows.Forms.TabPage()
        Me.ValidationTab = New System.Windows.Forms.TabPage()
        Me.SubmissionTab = New System.Windows.Forms.TabPage()
        Me.HistoryTab = New System.Windows.Forms.TabPage()
        Me.FieldsIntro = New System.Windows.Forms.Label()
        Me.FieldsGrid = New System.Windows.Forms.DataGridView()
        Me.SavePreparationButton = New System.Windows.Forms.Button()
        Me.ItemsIntro = New System.Windows.Forms.Label()
        Me.ItemsGrid = New System.Windows.Forms.DataGridView()
        Me.ValidateButton = New System.Windows.Forms.Button()
        Me.ExportXmlButton = New System.Windows.Forms.Button()
        Me.ArchiveButton = New System.Windows.Forms.Button()
        Me.ValidationTabs = New System.Windows.Forms.TabControl()
        Me.ReportPage = New System.Windows.Forms.TabPage()
        Me.XmlPage = New System.Windows.Forms.TabPage()
        Me.ReportText = New System.Windows.Forms.TextBox()
        Me.XmlText = New System.Windows.Forms.TextBox()
        Me.SubmitGroup = New System.Windows.Forms.GroupBox()
        Me.DeviceChoiceLabel = New System.Windows.Forms.Label()
        Me.DeviceCombo = New System.Windows.Forms.ComboBox()
        Me.RefreshDevicesButton = New System.Windows.Forms.Button()
        Me.ComplianceCheck = New System.Windows.Forms.CheckBox()
        Me.PrepareDeviceButton = New System.Windows.Forms.Button()
        Me.SubmitInfoLabel = New System.Windows.Forms.Label()
        Me.SubmitButton = New System.Windows.Forms.Button()
        Me.ResponseText = New System.Windows.Forms.TextBox()
        Me.RefreshHistoryButton = New System.Windows.Forms.Button()
        Me.HistoryGrid = New System.Windows.Forms.DataGridView()
        Me.CustomerCategoryLabel = New System.Windows.Forms.Label()
        Me.CustomerCategoryCombo = New System.Windows.Forms.ComboBox()
        Me.InvoiceClassLabel = New System.Windows.Forms.Label()
        Me.InvoiceClassCombo = New System.Windows.Forms.ComboBox()
        Me.PaymentChoiceLabel = New System.Windows.Forms.Label()
        Me.PaymentChoiceCombo = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ClientSize = New System.Drawing.Size(1120, 760)
        CType(Me.FieldsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TitleLabel
        '
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitleLabel.Location = New System.Drawing.Point(16, 12)
        Me.TitleLabel.Size = New System.Drawing.Size(1088, 32)
        Me.TitleLabel.Text = "Invoice preparation"
        Me.TitleLabel.Font = New System.Drawing.Font("Segoe UI", 17.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(87, Byte), Integer))
        '
        'IntroLabel
        '
        Me.IntroLabel.Name = "IntroLabel"
        Me.IntroLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IntroLabel.Location = New System.Drawing.Point(16, 48)
        Me.IntroLabel.Size = New System.Drawing.Size(1088, 44)
        Me.IntroLabel.Text = "Review the saved revision, correct missing descriptive fields, then validate with the NBR SDK. Sandbox only."
        '
        'WorkTabs
        '
        Me.WorkTabs.Name = "WorkTabs"
        Me.WorkTabs.Location = New System.Drawing.Point(12, 98)
        Me.WorkTabs.Size = New System.Drawing.Size(1096, 610)
        Me.WorkTabs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'StatusLabel
        '
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Location = New System.Drawing.Point(16, 720)
        Me.StatusLabel.Size = New System.Drawing.Size(1080, 32)
        Me.StatusLabel.Text = "Ready."
        Me.StatusLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.IntroLabel)
        Me.Controls.Add(Me.WorkTabs)
        Me.Controls.Add(Me.StatusLabel)
        '
        'FieldsTab
        '
        Me.FieldsTab.Name = "FieldsTab"
        Me.FieldsTab.Location = New System.Drawing.Point(0, 0)
        Me.FieldsTab.Size = New System.Drawing.Size(1088, 582)
        Me.FieldsTab.Text = "Header fields"
        Me.WorkTabs.Controls.Add(Me.FieldsTab)
        '
        'ItemsTab
        '
        Me.ItemsTab.Name = "ItemsTab"
        Me.ItemsTab.Location = New System.Drawing.Point(0, 0)
        Me.ItemsTab.Size = New System.Drawing.Size(1088, 582)
        Me.ItemsTab.Text = "Items"
        Me.WorkTabs.Controls.Add(Me.ItemsTab)
        '
        'ValidationTab
        '
        Me.ValidationTab.Name = "ValidationTab"
        Me.ValidationTab.Location = New System.Drawing.Point(0, 0)
        Me.ValidationTab.Size = New System.Drawing.Size(1088, 582)
        Me.ValidationTab.Text = "Validation and XML"
        Me.WorkTabs.Controls.Add(Me.ValidationTab)
        '
        'SubmissionTab
        '
        Me.SubmissionTab.Name = "SubmissionTab"
        Me.SubmissionTab.Location = New System.Drawing.Point(0, 0)
        Me.SubmissionTab.Size = New System.Drawing.Size(1088, 582)
        Me.SubmissionTab.Text = "Submission"
        Me.WorkTabs.Controls.Add(Me.SubmissionTab)
        '
        'HistoryTab
        '
        Me.HistoryTab.Name = "HistoryTab"
        Me.HistoryTab.Location = New System.Drawing.Point(0, 0)
        Me.HistoryTab.Size = New System.Drawing.Size(1088, 582)
        Me.HistoryTab.Text = "History"
        Me.WorkTabs.Controls.Add(Me.HistoryTab)
        '
        'FieldsIntro
        '
        Me.FieldsIntro.Name = "FieldsIntro"
        Me.FieldsIntro.Location = New System.Drawing.Point(16, 14)
        Me.FieldsIntro.Size = New System.Drawing.Size(1030, 24)
        Me.FieldsIntro.Text = "Identity and accounting totals are locked. Save changes as a new preparation revision."
        Me.FieldsTab.Controls.Add(Me.FieldsIntro)
        '
        'CustomerCategoryLabel
        '
        Me.CustomerCategoryLabel.Name = "CustomerCategoryLabel"
        Me.CustomerCategoryLabel.Location = New System.Drawing.Point(16, 48)
        Me.CustomerCategoryLabel.Size = New System.Drawing.Size(280, 24)
        Me.CustomerCategoryLabel.Text = "Customer category"
        Me.FieldsTab.Controls.Add(Me.CustomerCategoryLabel)
        '
        'CustomerCategoryCombo
        '
        Me.CustomerCategoryCombo.Name = "CustomerCategoryCombo"
        Me.CustomerCategoryCombo.Location = New System.Drawing.Point(16, 76)
        Me.CustomerCategoryCombo.Size = New System.Drawing.Size(280, 26)
        Me.CustomerCategoryCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FieldsTab.Controls.Add(Me.CustomerCategoryCombo)
        '
        'InvoiceClassLabel
        '
        Me.InvoiceClassLabel.Name = "InvoiceClassLabel"
        Me.InvoiceClassLabel.Location = New System.Drawing.Point(318, 48)
        Me.InvoiceClassLabel.Size = New System.Drawing.Size(280, 24)
        Me.InvoiceClassLabel.Text = "Invoice classification"
        Me.FieldsTab.Controls.Add(Me.InvoiceClassLabel)
        '
        'InvoiceClassCombo
        '
        Me.InvoiceClassCombo.Name = "InvoiceClassCombo"
        Me.InvoiceClassCombo.Location = New System.Drawing.Point(318, 76)
        Me.InvoiceClassCombo.Size = New System.Drawing.Size(280, 26)
        Me.InvoiceClassCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FieldsTab.Controls.Add(Me.InvoiceClassCombo)
        '
        'PaymentChoiceLabel
        '
        Me.PaymentChoiceLabel.Name = "PaymentChoiceLabel"
        Me.PaymentChoiceLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentChoiceLabel.Location = New System.Drawing.Point(620, 48)
        Me.PaymentChoiceLabel.Size = New System.Drawing.Size(420, 24)
        Me.PaymentChoiceLabel.Text = "Actual payment instrument (54 = credit card)"
        Me.FieldsTab.Controls.Add(Me.PaymentChoiceLabel)
        '
        'PaymentChoiceCombo
        '
        Me.PaymentChoiceCombo.Name = "PaymentChoiceCombo"
        Me.PaymentChoiceCombo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentChoiceCombo.Location = New System.Drawing.Point(620, 76)
        Me.PaymentChoiceCombo.Size = New System.Drawing.Size(420, 26)
        Me.PaymentChoiceCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FieldsTab.Controls.Add(Me.PaymentChoiceCombo)
        Me.CustomerCategoryCombo.Items.AddRange(New Object() {"Consumer", "Business", "Government"})
        Me.InvoiceClassCombo.Items.AddRange(New Object() {"Standard tax invoice", "Simplified tax invoice"})
        Me.PaymentChoiceCombo.Items.AddRange(New Object() {
            "Not specified / mixed",
            "10 - Cash",
            "21 - Banker draft",
            "54 - Credit card",
            "55 - Debit card",
            "20 - Cheque",
            "30 - Credit transfer",
            "49 - Direct debit"})
        '
        'FieldsGrid
        '
        Me.FieldsGrid.Name = "FieldsGrid"
        Me.FieldsGrid.Location = New System.Drawing.Point(16, 118)
        Me.FieldsGrid.Size = New System.Drawing.Size(1040, 382)
        Me.FieldsGrid.ReadOnly = False
        Me.FieldsGrid.AllowUserToAddRows = False
        Me.FieldsGrid.AllowUserToDeleteRows = False
        Me.FieldsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.FieldsGrid.BackgroundColor = System.Drawing.Color.White
        Me.FieldsGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FieldsTab.Controls.Add(Me.FieldsGrid)
        '
        'SavePreparationButton
        '
        Me.SavePreparationButton.Name = "SavePreparationButton"
        Me.SavePreparationButton.Location = New System.Drawing.Point(16, 516)
        Me.SavePreparationButton.Size = New System.Drawing.Size(230, 34)
        Me.SavePreparationButton.Text = "Save preparation revision"
        Me.FieldsTab.Controls.Add(Me.SavePreparationButton)
        Me.SavePreparationButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'ItemsIntro
        '
        Me.ItemsIntro.Name = "ItemsIntro"
        Me.ItemsIntro.Location = New System.Drawing.Point(16, 14)
        Me.ItemsIntro.Size = New System.Drawing.Size(1030, 24)
        Me.ItemsIntro.Text = "Amounts are read-only. Correct the ERP voucher if its quantities, prices or VAT totals are wrong."
        Me.ItemsTab.Controls.Add(Me.ItemsIntro)
        '
        'ItemsGrid
        '
        Me.ItemsGrid.Name = "ItemsGrid"
        Me.ItemsGrid.Location = New System.Drawing.Point(16, 48)
        Me.ItemsGrid.Size = New System.Drawing.Size(1040, 500)
        Me.ItemsGrid.ReadOnly = True
        Me.ItemsGrid.AllowUserToAddRows = False
        Me.ItemsGrid.AllowUserToDeleteRows = False
        Me.ItemsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.ItemsGrid.BackgroundColor = System.Drawing.Color.White
        Me.ItemsGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ItemsTab.Controls.Add(Me.ItemsGrid)
        '
        'ValidateButton
        '
        Me.ValidateButton.Name = "ValidateButton"
        Me.ValidateButton.Location = New System.Drawing.Point(16, 14)
        Me.ValidateButton.Size = New System.Drawing.Size(210, 34)
        Me.ValidateButton.Text = "Generate and validate"
        Me.ValidationTab.Controls.Add(Me.ValidateButton)
        '
        'ExportXmlButton
        '
        Me.ExportXmlButton.Name = "ExportXmlButton"
        Me.ExportXmlButton.Location = New System.Drawing.Point(240, 14)
        Me.ExportXmlButton.Size = New System.Drawing.Size(180, 34)
        Me.ExportXmlButton.Text = "Export draft XML"
        Me.ValidationTab.Controls.Add(Me.ExportXmlButton)
        '
        'ArchiveButton
        '
        Me.ArchiveButton.Name = "ArchiveButton"
        Me.ArchiveButton.Location = New System.Drawing.Point(434, 14)
        Me.ArchiveButton.Size = New System.Drawing.Size(210, 34)
        Me.ArchiveButton.Text = "Archive validated XML"
        Me.ValidationTab.Controls.Add(Me.ArchiveButton)
        '
        'ValidationTabs
        '
        Me.ValidationTabs.Name = "ValidationTabs"
        Me.ValidationTabs.Location = New System.Drawing.Point(16, 62)
        Me.ValidationTabs.Size = New System.Drawing.Size(1040, 486)
        Me.ValidationTabs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ValidationTab.Controls.Add(Me.ValidationTabs)
        '
        'ReportPage
        '
        Me.ReportPage.Name = "ReportPage"
        Me.ReportPage.Location = New System.Drawing.Point(0, 0)
        Me.ReportPage.Size = New System.Drawing.Size(1032, 458)
        Me.ReportPage.Text = "Validation report"
        Me.ValidationTabs.Controls.Add(Me.ReportPage)
        '
        'XmlPage
        '
        Me.XmlPage.Name = "XmlPage"
        Me.XmlPage.Location = New System.Drawing.Point(0, 0)
        Me.XmlPage.Size = New System.Drawing.Size(1032, 458)
        Me.XmlPage.Text = "XML preview"
        Me.ValidationTabs.Controls.Add(Me.XmlPage)
        '
        'ReportText
        '
        Me.ReportText.Name = "ReportText"
        Me.ReportText.Location = New System.Drawing.Point(0, 0)
        Me.ReportText.Size = New System.Drawing.Size(1000, 420)
        Me.ReportText.Multiline = True
        Me.ReportText.ReadOnly = True
        Me.ReportText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ReportText.WordWrap = False
        Me.ReportText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportText.Font = New System.Drawing.Font("Consolas", 9.0!)
        Me.ReportPage.Controls.Add(Me.ReportText)
        '
        'XmlText
        '
        Me.XmlText.Name = "XmlText"
        Me.XmlText.Location = New System.Drawing.Point(0, 0)
        Me.XmlText.Size = New System.Drawing.Size(1000, 420)
        Me.XmlText.Multiline = True
        Me.XmlText.ReadOnly = True
        Me.XmlText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.XmlText.WordWrap = False
        Me.XmlText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XmlText.Font = New System.Drawing.Font("Consolas", 9.0!)
        Me.XmlPage.Controls.Add(Me.XmlText)
        '
        'SubmitGroup
        '
        Me.SubmitGroup.Name = "SubmitGroup"
        Me.SubmitGroup.Location = New System.Drawing.Point(20, 20)
        Me.SubmitGroup.Size = New System.Drawing.Size(1020, 330)
        Me.SubmitGroup.Text = "NBR sandbox"
        Me.SubmitGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SubmissionTab.Controls.Add(Me.SubmitGroup)
        '
        'DeviceChoiceLabel
        '
        Me.DeviceChoiceLabel.Name = "DeviceChoiceLabel"
        Me.DeviceChoiceLabel.Location = New System.Drawing.Point(20, 34)
        Me.DeviceChoiceLabel.Size = New System.Drawing.Size(950, 24)
        Me.DeviceChoiceLabel.Text = "Device for this company and branch"
        Me.SubmitGroup.Controls.Add(Me.DeviceChoiceLabel)
        '
        'DeviceCombo
        '
        Me.DeviceCombo.Name = "DeviceCombo"
        Me.DeviceCombo.Location = New System.Drawing.Point(20, 64)
        Me.DeviceCombo.Size = New System.Drawing.Size(750, 26)
        Me.DeviceCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SubmitGroup.Controls.Add(Me.DeviceCombo)
        '
        'RefreshDevicesButton
        '
        Me.RefreshDevicesButton.Name = "RefreshDevicesButton"
        Me.RefreshDevicesButton.Location = New System.Drawing.Point(790, 60)
        Me.RefreshDevicesButton.Size = New System.Drawing.Size(180, 34)
        Me.RefreshDevicesButton.Text = "Reload devices"
        Me.SubmitGroup.Controls.Add(Me.RefreshDevicesButton)
        '
        'ComplianceCheck
        '
        Me.ComplianceCheck.Name = "ComplianceCheck"
        Me.ComplianceCheck.Location = New System.Drawing.Point(20, 112)
        Me.ComplianceCheck.Size = New System.Drawing.Size(960, 30)
        Me.ComplianceCheck.Text = "Compliance test only (CCSID); clear this for a sandbox clearance request (PCSID)."
        Me.ComplianceCheck.Checked = True
        Me.SubmitGroup.Controls.Add(Me.ComplianceCheck)
        '
        'SubmitInfoLabel
        '
        Me.SubmitInfoLabel.Name = "SubmitInfoLabel"
        Me.SubmitInfoLabel.Location = New System.Drawing.Point(20, 160)
        Me.SubmitInfoLabel.Size = New System.Drawing.Size(970, 58)
        Me.SubmitInfoLabel.Text = "Sandbox clearance supports ordinary standard sales without applied advances. Notes can be checked through compliance testing."
        Me.SubmitGroup.Controls.Add(Me.SubmitInfoLabel)
        '
        'PrepareDeviceButton
        '
        Me.PrepareDeviceButton.Name = "PrepareDeviceButton"
        Me.PrepareDeviceButton.Location = New System.Drawing.Point(20, 221)
        Me.PrepareDeviceButton.Size = New System.Drawing.Size(280, 34)
        Me.PrepareDeviceButton.Text = "Prepare with device certificate"
        Me.PrepareDeviceButton.Visible = False
        Me.SubmitGroup.Controls.Add(Me.PrepareDeviceButton)
        '
        'SubmitButton
        '
        Me.SubmitButton.Name = "SubmitButton"
        Me.SubmitButton.Location = New System.Drawing.Point(20, 274)
        Me.SubmitButton.Size = New System.Drawing.Size(210, 34)
        Me.SubmitButton.Text = "Send selected invoice"
        Me.SubmitGroup.Controls.Add(Me.SubmitButton)
        '
        'ResponseText
        '
        Me.ResponseText.Name = "ResponseText"
        Me.ResponseText.Location = New System.Drawing.Point(20, 368)
        Me.ResponseText.Size = New System.Drawing.Size(1020, 180)
        Me.ResponseText.Multiline = True
        Me.ResponseText.ReadOnly = True
        Me.ResponseText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ResponseText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SubmissionTab.Controls.Add(Me.ResponseText)
        '
        'RefreshHistoryButton
        '
        Me.RefreshHistoryButton.Name = "RefreshHistoryButton"
        Me.RefreshHistoryButton.Location = New System.Drawing.Point(16, 14)
        Me.RefreshHistoryButton.Size = New System.Drawing.Size(180, 34)
        Me.RefreshHistoryButton.Text = "Refresh history"
        Me.HistoryTab.Controls.Add(Me.RefreshHistoryButton)
        '
        'HistoryGrid
        '
        Me.HistoryGrid.Name = "HistoryGrid"
        Me.HistoryGrid.Location = New System.Drawing.Point(16, 62)
        Me.HistoryGrid.Size = New System.Drawing.Size(1040, 486)
        Me.HistoryGrid.ReadOnly = True
        Me.HistoryGrid.AllowUserToAddRows = False
        Me.HistoryGrid.AllowUserToDeleteRows = False
        Me.HistoryGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.HistoryGrid.BackgroundColor = System.Drawing.Color.White
        Me.HistoryGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HistoryTab.Controls.Add(Me.HistoryGrid)
        '
        'E_Invoice_PreparationFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1120, 760)
        Me.MinimumSize = New System.Drawing.Size(1040, 700)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Name = "E_Invoice_PreparationFrm"
        Me.Text = "E-Invoice | Preparation and submission"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.FieldsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents CustomerCategoryLabel As Label
    Friend WithEvents CustomerCategoryCombo As ComboBox
    Friend WithEvents InvoiceClassLabel As Label
    Friend WithEvents InvoiceClassCombo As ComboBox
    Friend WithEvents PaymentChoiceLabel As Label
    Friend WithEvents PaymentChoiceCombo As ComboBox
    Friend WithEvents TitleLabel As Label
    Friend WithEvents IntroLabel As Label
    Friend WithEvents WorkTabs As TabControl
    Friend WithEvents StatusLabel As Label
    Friend WithEvents FieldsTab As TabPage
    Friend WithEvents ItemsTab As TabPage
    Friend WithEvents ValidationTab As TabPage
    Friend WithEvents SubmissionTab As TabPage
    Friend WithEvents HistoryTab As TabPage
    Friend WithEvents FieldsIntro As Label
    Friend WithEvents FieldsGrid As DataGridView
    Friend WithEvents SavePreparationButton As Button
    Friend WithEvents ItemsIntro As Label
    Friend WithEvents ItemsGrid As DataGridView
    Friend WithEvents ValidateButton As Button
    Friend WithEvents ExportXmlButton As Button
    Friend WithEvents ArchiveButton As Button
    Friend WithEvents ValidationTabs As TabControl
    Friend WithEvents ReportPage As TabPage
    Friend WithEvents XmlPage As TabPage
    Friend WithEvents ReportText As TextBox
    Friend WithEvents XmlText As TextBox
    Friend WithEvents SubmitGroup As GroupBox
    Friend WithEvents DeviceChoiceLabel As Label
    Friend WithEvents DeviceCombo As ComboBox
    Friend WithEvents RefreshDevicesButton As Button
    Friend WithEvents ComplianceCheck As CheckBox
    Friend WithEvents PrepareDeviceButton As Button
    Friend WithEvents SubmitInfoLabel As Label
    Friend WithEvents SubmitButton As Button
    Friend WithEvents ResponseText As TextBox
    Friend WithEvents RefreshHistoryButton As Button
    Friend WithEvents HistoryGrid As DataGridView
End Class
End Namespace
