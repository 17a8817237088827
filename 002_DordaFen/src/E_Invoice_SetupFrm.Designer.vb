Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class E_Invoice_SetupFrm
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
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.IntroLabel = New System.Windows.Forms.Label()
        Me.WorkTabs = New System.Windows.Forms.TabControl()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.SdkTab = New System.Windows.Forms.TabPage()
        Me.DeviceTab = New System.Windows.Forms.TabPage()
        Me.OnboardingTab = New System.Windows.Forms.TabPage()
        Me.SdkLabel = New System.Windows.Forms.Label()
        Me.SdkFolderText = New System.Windows.Forms.TextBox()
        Me.BrowseSdkButton = New System.Windows.Forms.Button()
        Me.SaveSdkButton = New System.Windows.Forms.Button()
        Me.ReadinessGroup = New System.Windows.Forms.GroupBox()
        Me.ReadinessText = New System.Windows.Forms.TextBox()
        Me.MasterLabel = New System.Windows.Forms.Label()
        Me.MasterCombo = New System.Windows.Forms.ComboBox()
        Me.LoadMasterButton = New System.Windows.Forms.Button()
        Me.CompanyLabel = New System.Windows.Forms.Label()
        Me.CompanyText = New System.Windows.Forms.TextBox()
        Me.BranchLabel = New System.Windows.Forms.Label()
        Me.BranchText = New System.Windows.Forms.TextBox()
        Me.VATLabel = New System.Windows.Forms.Label()
        Me.VATText = New System.Windows.Forms.TextBox()
        Me.DeviceNameLabel = New System.Windows.Forms.Label()
        Me.DeviceNameText = New System.Windows.Forms.TextBox()
        Me.CredentialsGroup = New System.Windows.Forms.GroupBox()
        Me.KindLabel = New System.Windows.Forms.Label()
        Me.KindCombo = New System.Windows.Forms.ComboBox()
        Me.TokenLabel = New System.Windows.Forms.Label()
        Me.TokenText = New System.Windows.Forms.TextBox()
        Me.SecretLabel = New System.Windows.Forms.Label()
        Me.SecretText = New System.Windows.Forms.TextBox()
        Me.SaveDeviceButton = New System.Windows.Forms.Button()
        Me.LoadDevicesButton = New System.Windows.Forms.Button()
        Me.DevicesGrid = New System.Windows.Forms.DataGridView()
        Me.CsrGroup = New System.Windows.Forms.GroupBox()
        Me.CommonNameLabel = New System.Windows.Forms.Label()
        Me.CommonNameText = New System.Windows.Forms.TextBox()
        Me.SerialLabel = New System.Windows.Forms.Label()
        Me.SerialText = New System.Windows.Forms.TextBox()
        Me.OrganizationLabel = New System.Windows.Forms.Label()
        Me.OrganizationText = New System.Windows.Forms.TextBox()
        Me.OrganizationUnitLabel = New System.Windows.Forms.Label()
        Me.OrganizationUnitText = New System.Windows.Forms.TextBox()
        Me.SubCRLabel = New System.Windows.Forms.Label()
        Me.SubCRText = New System.Windows.Forms.TextBox()
        Me.LocationLabel = New System.Windows.Forms.Label()
        Me.LocationText = New System.Windows.Forms.TextBox()
        Me.CsrHintLabel = New System.Windows.Forms.Label()
        Me.IncludeSimplifiedCheck = New System.Windows.Forms.CheckBox()
        Me.OnboardingGroup = New System.Windows.Forms.GroupBox()
        Me.SandboxProfileCheck = New System.Windows.Forms.CheckBox()
        Me.GenerateCsrButton = New System.Windows.Forms.Button()
        Me.ResumeDeviceButton = New System.Windows.Forms.Button()
        Me.NewDeviceButton = New System.Windows.Forms.Button()
        Me.OtpLabel = New System.Windows.Forms.Label()
        Me.OtpText = New System.Windows.Forms.TextBox()
        Me.RequestCcsidButton = New System.Windows.Forms.Button()
        Me.SaveIssuedButton = New System.Windows.Forms.Button()
        Me.RequestPcsidButton = New System.Windows.Forms.Button()
        Me.ConnectSigningButton = New System.Windows.Forms.Button()
        Me.ExportPublicCsrButton = New System.Windows.Forms.Button()
        Me.OnboardingStateLabel = New System.Windows.Forms.Label()
        Me.SessionPathLabel = New System.Windows.Forms.Label()
        Me.SessionPathText = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        CType(Me.DevicesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TitleLabel
        '
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Location = New System.Drawing.Point(16, 12)
        Me.TitleLabel.Size = New System.Drawing.Size(1088, 32)
        Me.TitleLabel.Text = "E-invoice setup"
        Me.TitleLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TitleLabel.Font = New System.Drawing.Font("Segoe UI", 17.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Controls.Add(Me.TitleLabel)
        '
        'IntroLabel
        '
        Me.IntroLabel.Name = "IntroLabel"
        Me.IntroLabel.Location = New System.Drawing.Point(16, 48)
        Me.IntroLabel.Size = New System.Drawing.Size(1088, 44)
        Me.IntroLabel.Text = "Sandbox setup. Select the ERP branch, generate its CSR and obtain protected devic" & _
    "e credentials."
        Me.IntroLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Controls.Add(Me.IntroLabel)
        '
        'WorkTabs
        '
        Me.WorkTabs.Name = "WorkTabs"
        Me.WorkTabs.Location = New System.Drawing.Point(12, 98)
        Me.WorkTabs.Size = New System.Drawing.Size(1096, 610)
        Me.WorkTabs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Controls.Add(Me.WorkTabs)
        '
        'StatusLabel
        '
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Location = New System.Drawing.Point(16, 720)
        Me.StatusLabel.Size = New System.Drawing.Size(1080, 32)
        Me.StatusLabel.Text = "Ready."
        Me.StatusLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Controls.Add(Me.StatusLabel)
        '
        'SdkTab
        '
        Me.SdkTab.Name = "SdkTab"
        Me.SdkTab.Location = New System.Drawing.Point(0, 0)
        Me.SdkTab.Size = New System.Drawing.Size(1088, 582)
        Me.SdkTab.Text = "SDK and readiness"
        Me.SdkTab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WorkTabs.Controls.Add(Me.SdkTab)
        '
        'DeviceTab
        '
        Me.DeviceTab.Name = "DeviceTab"
        Me.DeviceTab.Location = New System.Drawing.Point(0, 0)
        Me.DeviceTab.Size = New System.Drawing.Size(1088, 582)
        Me.DeviceTab.Text = "Company / branch devices"
        Me.DeviceTab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WorkTabs.Controls.Add(Me.DeviceTab)
        '
        'OnboardingTab
        '
        Me.OnboardingTab.Name = "OnboardingTab"
        Me.OnboardingTab.Location = New System.Drawing.Point(0, 0)
        Me.OnboardingTab.Size = New System.Drawing.Size(1088, 582)
        Me.OnboardingTab.Text = "Sandbox onboarding"
        Me.OnboardingTab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WorkTabs.Controls.Add(Me.OnboardingTab)
        '
        'SdkLabel
        '
        Me.SdkLabel.Name = "SdkLabel"
        Me.SdkLabel.Location = New System.Drawing.Point(24, 28)
        Me.SdkLabel.Size = New System.Drawing.Size(650, 24)
        Me.SdkLabel.Text = "Extracted NBR .NET SDK folder"
        Me.SdkLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SdkTab.Controls.Add(Me.SdkLabel)
        '
        'SdkFolderText
        '
        Me.SdkFolderText.Name = "SdkFolderText"
        Me.SdkFolderText.Location = New System.Drawing.Point(24, 58)
        Me.SdkFolderText.Size = New System.Drawing.Size(860, 26)
        Me.SdkFolderText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SdkTab.Controls.Add(Me.SdkFolderText)
        '
        'BrowseSdkButton
        '
        Me.BrowseSdkButton.Name = "BrowseSdkButton"
        Me.BrowseSdkButton.Location = New System.Drawing.Point(904, 54)
        Me.BrowseSdkButton.Size = New System.Drawing.Size(140, 34)
        Me.BrowseSdkButton.Text = "Browse..."
        Me.BrowseSdkButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SdkTab.Controls.Add(Me.BrowseSdkButton)
        '
        'SaveSdkButton
        '
        Me.SaveSdkButton.Name = "SaveSdkButton"
        Me.SaveSdkButton.Location = New System.Drawing.Point(24, 104)
        Me.SaveSdkButton.Size = New System.Drawing.Size(170, 34)
        Me.SaveSdkButton.Text = "Save SDK setting"
        Me.SaveSdkButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SdkTab.Controls.Add(Me.SaveSdkButton)
        '
        'ReadinessGroup
        '
        Me.ReadinessGroup.Name = "ReadinessGroup"
        Me.ReadinessGroup.Location = New System.Drawing.Point(24, 168)
        Me.ReadinessGroup.Size = New System.Drawing.Size(1020, 320)
        Me.ReadinessGroup.Text = "Before live pilot use"
        Me.ReadinessGroup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SdkTab.Controls.Add(Me.ReadinessGroup)
        '
        'ReadinessText
        '
        Me.ReadinessText.Name = "ReadinessText"
        Me.ReadinessText.Location = New System.Drawing.Point(16, 28)
        Me.ReadinessText.Size = New System.Drawing.Size(986, 270)
        Me.ReadinessText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReadinessText.Multiline = True
        Me.ReadinessText.ReadOnly = True
        Me.ReadinessText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ReadinessText.BackColor = System.Drawing.Color.White
        Me.ReadinessGroup.Controls.Add(Me.ReadinessText)
        '
        'MasterLabel
        '
        Me.MasterLabel.Name = "MasterLabel"
        Me.MasterLabel.Location = New System.Drawing.Point(20, 14)
        Me.MasterLabel.Size = New System.Drawing.Size(750, 24)
        Me.MasterLabel.Text = "ERP company and branch"
        Me.MasterLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DeviceTab.Controls.Add(Me.MasterLabel)
        '
        'MasterCombo
        '
        Me.MasterCombo.Name = "MasterCombo"
        Me.MasterCombo.Location = New System.Drawing.Point(20, 42)
        Me.MasterCombo.Size = New System.Drawing.Size(790, 26)
        Me.MasterCombo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MasterCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DeviceTab.Controls.Add(Me.MasterCombo)
        '
        'LoadMasterButton
        '
        Me.LoadMasterButton.Name = "LoadMasterButton"
        Me.LoadMasterButton.Location = New System.Drawing.Point(826, 38)
        Me.LoadMasterButton.Size = New System.Drawing.Size(235, 34)
        Me.LoadMasterButton.Text = "Load ERP companies / branches"
        Me.LoadMasterButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DeviceTab.Controls.Add(Me.LoadMasterButton)
        '
        'CompanyLabel
        '
        Me.CompanyLabel.Name = "CompanyLabel"
        Me.CompanyLabel.Location = New System.Drawing.Point(20, 88)
        Me.CompanyLabel.Size = New System.Drawing.Size(150, 22)
        Me.CompanyLabel.Text = "Company key"
        Me.CompanyLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DeviceTab.Controls.Add(Me.CompanyLabel)
        '
        'CompanyText
        '
        Me.CompanyText.Name = "CompanyText"
        Me.CompanyText.Location = New System.Drawing.Point(20, 112)
        Me.CompanyText.Size = New System.Drawing.Size(150, 26)
        Me.CompanyText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CompanyText.ReadOnly = True
        Me.CompanyText.MaxLength = 50
        Me.DeviceTab.Controls.Add(Me.CompanyText)
        '
        'BranchLabel
        '
        Me.BranchLabel.Name = "BranchLabel"
        Me.BranchLabel.Location = New System.Drawing.Point(190, 88)
        Me.BranchLabel.Size = New System.Drawing.Size(180, 22)
        Me.BranchLabel.Text = "Branch key"
        Me.BranchLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DeviceTab.Controls.Add(Me.BranchLabel)
        '
        'BranchText
        '
        Me.BranchText.Name = "BranchText"
        Me.BranchText.Location = New System.Drawing.Point(190, 112)
        Me.BranchText.Size = New System.Drawing.Size(180, 26)
        Me.BranchText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BranchText.ReadOnly = True
        Me.BranchText.MaxLength = 50
        Me.DeviceTab.Controls.Add(Me.BranchText)
        '
        'VATLabel
        '
        Me.VATLabel.Name = "VATLabel"
        Me.VATLabel.Location = New System.Drawing.Point(390, 88)
        Me.VATLabel.Size = New System.Drawing.Size(220, 22)
        Me.VATLabel.Text = "Supplier VAT number"
        Me.VATLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DeviceTab.Controls.Add(Me.VATLabel)
        '
        'VATText
        '
        Me.VATText.Name = "VATText"
        Me.VATText.Location = New System.Drawing.Point(390, 112)
        Me.VATText.Size = New System.Drawing.Size(220, 26)
        Me.VATText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.VATText.ReadOnly = True
        Me.VATText.MaxLength = 50
        Me.DeviceTab.Controls.Add(Me.VATText)
        '
        'DeviceNameLabel
        '
        Me.DeviceNameLabel.Name = "DeviceNameLabel"
        Me.DeviceNameLabel.Location = New System.Drawing.Point(630, 88)
        Me.DeviceNameLabel.Size = New System.Drawing.Size(430, 22)
        Me.DeviceNameLabel.Text = "Device name (unique for this branch)"
        Me.DeviceNameLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DeviceTab.Controls.Add(Me.DeviceNameLabel)
        '
        'DeviceNameText
        '
        Me.DeviceNameText.Name = "DeviceNameText"
        Me.DeviceNameText.Location = New System.Drawing.Point(630, 112)
        Me.DeviceNameText.Size = New System.Drawing.Size(430, 26)
        Me.DeviceNameText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DeviceNameText.ReadOnly = False
        Me.DeviceNameText.MaxLength = 100
        Me.DeviceTab.Controls.Add(Me.DeviceNameText)
        '
        'CredentialsGroup
        '
        Me.CredentialsGroup.Name = "CredentialsGroup"
        Me.CredentialsGroup.Location = New System.Drawing.Point(20, 166)
        Me.CredentialsGroup.Size = New System.Drawing.Size(1040, 214)
        Me.CredentialsGroup.Text = "Import token and secret from the sandbox CSID response, or use Sandbox onboarding"
        Me.CredentialsGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DeviceTab.Controls.Add(Me.CredentialsGroup)
        '
        'KindLabel
        '
        Me.KindLabel.Name = "KindLabel"
        Me.KindLabel.Location = New System.Drawing.Point(16, 24)
        Me.KindLabel.Size = New System.Drawing.Size(200, 22)
        Me.KindLabel.Text = "Credential type"
        Me.KindLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CredentialsGroup.Controls.Add(Me.KindLabel)
        '
        'KindCombo
        '
        Me.KindCombo.Name = "KindCombo"
        Me.KindCombo.Location = New System.Drawing.Point(16, 50)
        Me.KindCombo.Size = New System.Drawing.Size(200, 26)
        Me.KindCombo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KindCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KindCombo.Items.AddRange(New Object() {"CCSID", "PCSID"})
        Me.CredentialsGroup.Controls.Add(Me.KindCombo)
        '
        'TokenLabel
        '
        Me.TokenLabel.Name = "TokenLabel"
        Me.TokenLabel.Location = New System.Drawing.Point(238, 24)
        Me.TokenLabel.Size = New System.Drawing.Size(760, 22)
        Me.TokenLabel.Text = "Binary security token"
        Me.TokenLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CredentialsGroup.Controls.Add(Me.TokenLabel)
        '
        'TokenText
        '
        Me.TokenText.Name = "TokenText"
        Me.TokenText.Location = New System.Drawing.Point(238, 50)
        Me.TokenText.Size = New System.Drawing.Size(784, 26)
        Me.TokenText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TokenText.UseSystemPasswordChar = True
        Me.CredentialsGroup.Controls.Add(Me.TokenText)
        '
        'SecretLabel
        '
        Me.SecretLabel.Name = "SecretLabel"
        Me.SecretLabel.Location = New System.Drawing.Point(16, 88)
        Me.SecretLabel.Size = New System.Drawing.Size(980, 22)
        Me.SecretLabel.Text = "Secret"
        Me.SecretLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CredentialsGroup.Controls.Add(Me.SecretLabel)
        '
        'SecretText
        '
        Me.SecretText.Name = "SecretText"
        Me.SecretText.Location = New System.Drawing.Point(16, 114)
        Me.SecretText.Size = New System.Drawing.Size(1006, 26)
        Me.SecretText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SecretText.UseSystemPasswordChar = True
        Me.CredentialsGroup.Controls.Add(Me.SecretText)
        '
        'SaveDeviceButton
        '
        Me.SaveDeviceButton.Name = "SaveDeviceButton"
        Me.SaveDeviceButton.Location = New System.Drawing.Point(16, 162)
        Me.SaveDeviceButton.Size = New System.Drawing.Size(220, 34)
        Me.SaveDeviceButton.Text = "Save imported credentials"
        Me.SaveDeviceButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CredentialsGroup.Controls.Add(Me.SaveDeviceButton)
        '
        'LoadDevicesButton
        '
        Me.LoadDevicesButton.Name = "LoadDevicesButton"
        Me.LoadDevicesButton.Location = New System.Drawing.Point(252, 162)
        Me.LoadDevicesButton.Size = New System.Drawing.Size(220, 34)
        Me.LoadDevicesButton.Text = "Load branch devices"
        Me.LoadDevicesButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CredentialsGroup.Controls.Add(Me.LoadDevicesButton)
        '
        'DevicesGrid
        '
        Me.DevicesGrid.Name = "DevicesGrid"
        Me.DevicesGrid.Location = New System.Drawing.Point(20, 398)
        Me.DevicesGrid.Size = New System.Drawing.Size(1040, 154)
        Me.DevicesGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DevicesGrid.ReadOnly = True
        Me.DevicesGrid.AllowUserToAddRows = False
        Me.DevicesGrid.AllowUserToDeleteRows = False
        Me.DevicesGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.DevicesGrid.BackgroundColor = System.Drawing.Color.White
        Me.DeviceTab.Controls.Add(Me.DevicesGrid)
        '
        'CsrGroup
        '
        Me.CsrGroup.Name = "CsrGroup"
        Me.CsrGroup.Location = New System.Drawing.Point(20, 12)
        Me.CsrGroup.Size = New System.Drawing.Size(1040, 244)
        Me.CsrGroup.Text = "Device identity for the NBR certificate request"
        Me.CsrGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OnboardingTab.Controls.Add(Me.CsrGroup)
        '
        'CommonNameLabel
        '
        Me.CommonNameLabel.Name = "CommonNameLabel"
        Me.CommonNameLabel.Location = New System.Drawing.Point(16, 24)
        Me.CommonNameLabel.Size = New System.Drawing.Size(300, 23)
        Me.CommonNameLabel.Text = "Device common name"
        Me.CommonNameLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CsrGroup.Controls.Add(Me.CommonNameLabel)
        '
        'CommonNameText
        '
        Me.CommonNameText.Name = "CommonNameText"
        Me.CommonNameText.Location = New System.Drawing.Point(16, 50)
        Me.CommonNameText.Size = New System.Drawing.Size(300, 26)
        Me.CommonNameText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CommonNameText.MaxLength = 127
        Me.CsrGroup.Controls.Add(Me.CommonNameText)
        '
        'SerialLabel
        '
        Me.SerialLabel.Name = "SerialLabel"
        Me.SerialLabel.Location = New System.Drawing.Point(340, 24)
        Me.SerialLabel.Size = New System.Drawing.Size(682, 23)
        Me.SerialLabel.Text = "Device serial: 1-provider|2-version|3-unique-id"
        Me.SerialLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CsrGroup.Controls.Add(Me.SerialLabel)
        '
        'SerialText
        '
        Me.SerialText.Name = "SerialText"
        Me.SerialText.Location = New System.Drawing.Point(340, 50)
        Me.SerialText.Size = New System.Drawing.Size(682, 26)
        Me.SerialText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SerialText.MaxLength = 127
        Me.CsrGroup.Controls.Add(Me.SerialText)
        '
        'OrganizationLabel
        '
        Me.OrganizationLabel.Name = "OrganizationLabel"
        Me.OrganizationLabel.Location = New System.Drawing.Point(16, 86)
        Me.OrganizationLabel.Size = New System.Drawing.Size(470, 23)
        Me.OrganizationLabel.Text = "Registered legal name"
        Me.OrganizationLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CsrGroup.Controls.Add(Me.OrganizationLabel)
        '
        'OrganizationText
        '
        Me.OrganizationText.Name = "OrganizationText"
        Me.OrganizationText.Location = New System.Drawing.Point(16, 112)
        Me.OrganizationText.Size = New System.Drawing.Size(470, 26)
        Me.OrganizationText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OrganizationText.MaxLength = 127
        Me.CsrGroup.Controls.Add(Me.OrganizationText)
        '
        'OrganizationUnitLabel
        '
        Me.OrganizationUnitLabel.Name = "OrganizationUnitLabel"
        Me.OrganizationUnitLabel.Location = New System.Drawing.Point(510, 86)
        Me.OrganizationUnitLabel.Size = New System.Drawing.Size(512, 23)
        Me.OrganizationUnitLabel.Text = "VAT group member TIN / representative VAT (group only)"
        Me.OrganizationUnitLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CsrGroup.Controls.Add(Me.OrganizationUnitLabel)
        '
        'OrganizationUnitText
        '
        Me.OrganizationUnitText.Name = "OrganizationUnitText"
        Me.OrganizationUnitText.Location = New System.Drawing.Point(510, 112)
        Me.OrganizationUnitText.Size = New System.Drawing.Size(512, 26)
        Me.OrganizationUnitText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrganizationUnitText.MaxLength = 127
        Me.CsrGroup.Controls.Add(Me.OrganizationUnitText)
        '
        'SubCRLabel
        '
        Me.SubCRLabel.Name = "SubCRLabel"
        Me.SubCRLabel.Location = New System.Drawing.Point(16, 148)
        Me.SubCRLabel.Size = New System.Drawing.Size(240, 23)
        Me.SubCRLabel.Text = "Branch Sub-CR (including hyphen)"
        Me.SubCRLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CsrGroup.Controls.Add(Me.SubCRLabel)
        '
        'SubCRText
        '
        Me.SubCRText.Name = "SubCRText"
        Me.SubCRText.Location = New System.Drawing.Point(16, 174)
        Me.SubCRText.Size = New System.Drawing.Size(240, 26)
        Me.SubCRText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SubCRText.MaxLength = 127
        Me.CsrGroup.Controls.Add(Me.SubCRText)
        '
        'LocationLabel
        '
        Me.LocationLabel.Name = "LocationLabel"
        Me.LocationLabel.Location = New System.Drawing.Point(278, 148)
        Me.LocationLabel.Size = New System.Drawing.Size(744, 23)
        Me.LocationLabel.Text = "Device location"
        Me.LocationLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CsrGroup.Controls.Add(Me.LocationLabel)
        '
        'LocationText
        '
        Me.LocationText.Name = "LocationText"
        Me.LocationText.Location = New System.Drawing.Point(278, 174)
        Me.LocationText.Size = New System.Drawing.Size(744, 26)
        Me.LocationText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocationText.MaxLength = 127
        Me.CsrGroup.Controls.Add(Me.LocationText)
        '
        'CsrHintLabel
        '
        Me.CsrHintLabel.Name = "CsrHintLabel"
        Me.CsrHintLabel.Location = New System.Drawing.Point(16, 212)
        Me.CsrHintLabel.Size = New System.Drawing.Size(118, 23)
        Me.CsrHintLabel.Text = "Country: BH"
        Me.CsrGroup.Controls.Add(Me.CsrHintLabel)
        '
        'IncludeSimplifiedCheck
        '
        Me.IncludeSimplifiedCheck.Name = "IncludeSimplifiedCheck"
        Me.IncludeSimplifiedCheck.Location = New System.Drawing.Point(138, 207)
        Me.IncludeSimplifiedCheck.Size = New System.Drawing.Size(780, 30)
        Me.IncludeSimplifiedCheck.Text = "Include simplified invoices in this device CSR (standard and simplified: 11000)"
        Me.IncludeSimplifiedCheck.Checked = True
        Me.CsrGroup.Controls.Add(Me.IncludeSimplifiedCheck)
        '
        'OnboardingGroup
        '
        Me.OnboardingGroup.Name = "OnboardingGroup"
        Me.OnboardingGroup.Location = New System.Drawing.Point(20, 268)
        Me.OnboardingGroup.Size = New System.Drawing.Size(1040, 288)
        Me.OnboardingGroup.Text = "Sandbox onboarding and recovery"
        Me.OnboardingGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OnboardingTab.Controls.Add(Me.OnboardingGroup)
        '
        'SandboxProfileCheck
        '
        Me.SandboxProfileCheck.Name = "SandboxProfileCheck"
        Me.SandboxProfileCheck.Location = New System.Drawing.Point(16, 24)
        Me.SandboxProfileCheck.Size = New System.Drawing.Size(714, 26)
        Me.SandboxProfileCheck.Text = "Use the supplied SDK sandbox key profile. Production signing/key-storage requirem" & _
    "ents remain pending."
        Me.SandboxProfileCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OnboardingGroup.Controls.Add(Me.SandboxProfileCheck)
        '
        'ExportPublicCsrButton
        '
        Me.ExportPublicCsrButton.Name = "ExportPublicCsrButton"
        Me.ExportPublicCsrButton.Location = New System.Drawing.Point(760, 19)
        Me.ExportPublicCsrButton.Size = New System.Drawing.Size(262, 33)
        Me.ExportPublicCsrButton.Text = "Export public CSR"
        Me.ExportPublicCsrButton.Enabled = False
        Me.OnboardingGroup.Controls.Add(Me.ExportPublicCsrButton)
        '
        'GenerateCsrButton
        '
        Me.GenerateCsrButton.Name = "GenerateCsrButton"
        Me.GenerateCsrButton.Location = New System.Drawing.Point(16, 62)
        Me.GenerateCsrButton.Size = New System.Drawing.Size(220, 34)
        Me.GenerateCsrButton.Text = "1. Generate protected CSR"
        Me.GenerateCsrButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GenerateCsrButton.Enabled = False
        Me.OnboardingGroup.Controls.Add(Me.GenerateCsrButton)
        '
        'ResumeDeviceButton
        '
        Me.ResumeDeviceButton.Name = "ResumeDeviceButton"
        Me.ResumeDeviceButton.Location = New System.Drawing.Point(252, 62)
        Me.ResumeDeviceButton.Size = New System.Drawing.Size(220, 34)
        Me.ResumeDeviceButton.Text = "Resume saved device"
        Me.ResumeDeviceButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OnboardingGroup.Controls.Add(Me.ResumeDeviceButton)
        '
        'NewDeviceButton
        '
        Me.NewDeviceButton.Name = "NewDeviceButton"
        Me.NewDeviceButton.Location = New System.Drawing.Point(488, 62)
        Me.NewDeviceButton.Size = New System.Drawing.Size(200, 34)
        Me.NewDeviceButton.Text = "Start different device"
        Me.NewDeviceButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OnboardingGroup.Controls.Add(Me.NewDeviceButton)
        '
        'OtpLabel
        '
        Me.OtpLabel.Name = "OtpLabel"
        Me.OtpLabel.Location = New System.Drawing.Point(718, 56)
        Me.OtpLabel.Size = New System.Drawing.Size(115, 22)
        Me.OtpLabel.Text = "Sandbox OTP"
        Me.OtpLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OnboardingGroup.Controls.Add(Me.OtpLabel)
        '
        'OtpText
        '
        Me.OtpText.Name = "OtpText"
        Me.OtpText.Location = New System.Drawing.Point(850, 62)
        Me.OtpText.Size = New System.Drawing.Size(172, 26)
        Me.OtpText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OtpText.MaxLength = 6
        Me.OtpText.UseSystemPasswordChar = True
        Me.OnboardingGroup.Controls.Add(Me.OtpText)
        '
        'RequestCcsidButton
        '
        Me.RequestCcsidButton.Name = "RequestCcsidButton"
        Me.RequestCcsidButton.Location = New System.Drawing.Point(16, 108)
        Me.RequestCcsidButton.Size = New System.Drawing.Size(220, 34)
        Me.RequestCcsidButton.Text = "2. Request sandbox CCSID"
        Me.RequestCcsidButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RequestCcsidButton.Enabled = False
        Me.OnboardingGroup.Controls.Add(Me.RequestCcsidButton)
        '
        'SaveIssuedButton
        '
        Me.SaveIssuedButton.Name = "SaveIssuedButton"
        Me.SaveIssuedButton.Location = New System.Drawing.Point(252, 108)
        Me.SaveIssuedButton.Size = New System.Drawing.Size(220, 34)
        Me.SaveIssuedButton.Text = "3. Save issued credentials"
        Me.SaveIssuedButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SaveIssuedButton.Enabled = False
        Me.OnboardingGroup.Controls.Add(Me.SaveIssuedButton)
        '
        'RequestPcsidButton
        '
        Me.RequestPcsidButton.Name = "RequestPcsidButton"
        Me.RequestPcsidButton.Location = New System.Drawing.Point(488, 108)
        Me.RequestPcsidButton.Size = New System.Drawing.Size(260, 34)
        Me.RequestPcsidButton.Text = "4. Request PCSID after compliance"
        Me.RequestPcsidButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RequestPcsidButton.Enabled = False
        Me.OnboardingGroup.Controls.Add(Me.RequestPcsidButton)
        '
        'ConnectSigningButton
        '
        Me.ConnectSigningButton.Name = "ConnectSigningButton"
        Me.ConnectSigningButton.Location = New System.Drawing.Point(760, 108)
        Me.ConnectSigningButton.Size = New System.Drawing.Size(262, 34)
        Me.ConnectSigningButton.Text = "Connect compliance certificate"
        Me.ConnectSigningButton.Enabled = False
        Me.OnboardingGroup.Controls.Add(Me.ConnectSigningButton)
        '
        'OnboardingStateLabel
        '
        Me.OnboardingStateLabel.Name = "OnboardingStateLabel"
        Me.OnboardingStateLabel.Location = New System.Drawing.Point(16, 156)
        Me.OnboardingStateLabel.Size = New System.Drawing.Size(1006, 66)
        Me.OnboardingStateLabel.Text = "Select the company/branch, then prepare a sandbox device."
        Me.OnboardingStateLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OnboardingGroup.Controls.Add(Me.OnboardingStateLabel)
        '
        'SessionPathLabel
        '
        Me.SessionPathLabel.Name = "SessionPathLabel"
        Me.SessionPathLabel.Location = New System.Drawing.Point(16, 222)
        Me.SessionPathLabel.Size = New System.Drawing.Size(1006, 20)
        Me.SessionPathLabel.Text = "Protected setup file (same Windows user; keep it for Resume)"
        Me.SessionPathLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OnboardingGroup.Controls.Add(Me.SessionPathLabel)
        '
        'SessionPathText
        '
        Me.SessionPathText.Name = "SessionPathText"
        Me.SessionPathText.Location = New System.Drawing.Point(16, 246)
        Me.SessionPathText.Size = New System.Drawing.Size(1006, 26)
        Me.SessionPathText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SessionPathText.ReadOnly = True
        Me.OnboardingGroup.Controls.Add(Me.SessionPathText)
        '
        'E_Invoice_SetupFrm
        '
        Me.Name = "E_Invoice_SetupFrm"
        Me.Text = "E-Invoice | Setup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.MinimumSize = New System.Drawing.Size(1040, 700)
        Me.ClientSize = New System.Drawing.Size(1120, 760)
        Me.OnboardingTab.AutoScroll = True
        Me.OnboardingTab.AutoScrollMinSize = New System.Drawing.Size(0, 572)
        CType(Me.DevicesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitleLabel As Label
    Friend WithEvents IntroLabel As Label
    Friend WithEvents WorkTabs As TabControl
    Friend WithEvents StatusLabel As Label
    Friend WithEvents SdkTab As TabPage
    Friend WithEvents DeviceTab As TabPage
    Friend WithEvents OnboardingTab As TabPage
    Friend WithEvents SdkLabel As Label
    Friend WithEvents SdkFolderText As TextBox
    Friend WithEvents BrowseSdkButton As Button
    Friend WithEvents SaveSdkButton As Button
    Friend WithEvents ReadinessGroup As GroupBox
    Friend WithEvents ReadinessText As TextBox
    Friend WithEvents MasterLabel As Label
    Friend WithEvents MasterCombo As ComboBox
    Friend WithEvents LoadMasterButton As Button
    Friend WithEvents CompanyLabel As Label
    Friend WithEvents CompanyText As TextBox
    Friend WithEvents BranchLabel As Label
    Friend WithEvents BranchText As TextBox
    Friend WithEvents VATLabel As Label
    Friend WithEvents VATText As TextBox
    Friend WithEvents DeviceNameLabel As Label
    Friend WithEvents DeviceNameText As TextBox
    Friend WithEvents CredentialsGroup As GroupBox
    Friend WithEvents KindLabel As Label
    Friend WithEvents KindCombo As ComboBox
    Friend WithEvents TokenLabel As Label
    Friend WithEvents TokenText As TextBox
    Friend WithEvents SecretLabel As Label
    Friend WithEvents SecretText As TextBox
    Friend WithEvents SaveDeviceButton As Button
    Friend WithEvents LoadDevicesButton As Button
    Friend WithEvents DevicesGrid As DataGridView
    Friend WithEvents CsrGroup As GroupBox
    Friend WithEvents CommonNameLabel As Label
    Friend WithEvents CommonNameText As TextBox
    Friend WithEvents SerialLabel As Label
    Friend WithEvents SerialText As TextBox
    Friend WithEvents OrganizationLabel As Label
    Friend WithEvents OrganizationText As TextBox
    Friend WithEvents OrganizationUnitLabel As Label
    Friend WithEvents OrganizationUnitText As TextBox
    Friend WithEvents SubCRLabel As Label
    Friend WithEvents SubCRText As TextBox
    Friend WithEvents LocationLabel As Label
    Friend WithEvents LocationText As TextBox
    Friend WithEvents CsrHintLabel As Label
    Friend WithEvents IncludeSimplifiedCheck As CheckBox
    Friend WithEvents OnboardingGroup As GroupBox
    Friend WithEvents SandboxProfileCheck As CheckBox
    Friend WithEvents GenerateCsrButton As Button
    Friend WithEvents ResumeDeviceButton As Button
    Friend WithEvents NewDeviceButton As Button
    Friend WithEvents OtpLabel As Label
    Friend WithEvents OtpText As TextBox
    Friend WithEvents RequestCcsidButton As Button
    Friend WithEvents SaveIssuedButton As Button
    Friend WithEvents RequestPcsidButton As Button
    Friend WithEvents ConnectSigningButton As Button
    Friend WithEvents ExportPublicCsrButton As Button
    Friend WithEvents OnboardingStateLabel As Label
    Friend WithEvents SessionPathLabel As Label
    Friend WithEvents SessionPathText As TextBox
End Class
End Namespace
