' Layout of the quick print form (InvoiceQPFrm), written in Visual Basic from the controls its other
' pieces declare and use: the template and page-size strip, the printer settings panel (Panel14),
' the report viewer that shows and prints the voucher (ReportViewer3) bound to the tables Timer1
' fills, and the voucher setting grid whose column 1 (Cells(1)) is the voucher type.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class InvoiceQPFrm

    Public Sub New()
        InitializeComponent()
    End Sub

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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ProjBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ProjVcNoToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ProjBranchToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New Panel()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.PrintTools = New CheckBox()
        Me.PageSize = New CheckBox()
        Me.Panel4 = New Panel()
        Me.tancchk = New CheckBox()
        Me.LetterRadio = New RadioButton()
        Me.A4Radio = New RadioButton()
        Me.Panel14 = New Panel()
        Me.A5Letter = New RadioButton()
        Me.A5Btn = New RadioButton()
        Me.Custom = New RadioButton()
        Me.Roll = New RadioButton()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DordaFenDBDataSet = New DordaFenDBDataSet()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionsTBLTableAdapter = New DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.TableAdapterManager = New DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.TransactionsTBLBindingNavigator = New System.Windows.Forms.BindingNavigator()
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
        Me.TransactionsTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TransactionSingleTBLTableAdapter = New DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTBLTableAdapter = New DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.VoucherSettingTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VoucherSettingTBLTableAdapter = New DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter()
        Me.Timer1 = New Timer(Me.components)
        Me.LedgerHeadTblBindingSource = New BindingSource(Me.components)
        Me.LedgerHeadTblTableAdapter = New DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.CusTAndCBindingSource = New BindingSource(Me.components)
        Me.CusTAndCTableAdapter = New DordaFenDBDataSetTableAdapters.CusTAndCTableAdapter()
        Me.ContextMenuStrip1 = New ContextMenuStrip(Me.components)
        Me.ImportNewTemplatesFromStoreToolStripMenuItem = New ToolStripMenuItem()
        Me.ImportTemplatesFromFileToolStripMenuItem = New ToolStripMenuItem()
        Me.CopyTemplateToolStripMenuItem = New ToolStripMenuItem()
        Me.DeleteTemplateToolStripMenuItem = New ToolStripMenuItem()
        Me.ReDesignTemplateToolStripMenuItem = New ToolStripMenuItem()
        Me.RefreshTemplateToolStripMenuItem = New ToolStripMenuItem()
        Me.TaxSummaryTBLBindingSource = New BindingSource(Me.components)
        Me.TaxSummaryTBLTableAdapter = New DordaFenDBDataSetTableAdapters.TaxSummaryTBLTableAdapter()
        Me.LedgerVoucherTBLBindingSource = New BindingSource(Me.components)
        Me.LedgerVoucherTBLTableAdapter = New DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter()
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip = New ToolStrip()
        Me.LedSinVoucherNameToolStripLabel = New ToolStripLabel()
        Me.LedSinVoucherNameToolStripTextBox = New ToolStripTextBox()
        Me.LedSinBranchToolStripLabel = New ToolStripLabel()
        Me.LedSinBranchToolStripTextBox = New ToolStripTextBox()
        Me.LedSinVoucherNoToolStripLabel = New ToolStripLabel()
        Me.LedSinVoucherNoToolStripTextBox = New ToolStripTextBox()
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton = New ToolStripButton()
        Me.ProjectHeadBindingSource = New BindingSource(Me.components)
        Me.ProjectHeadTableAdapter = New DordaFenDBDataSetTableAdapters.ProjectHeadTableAdapter()
        Me.FillByProjVcNoProjBranchToolStrip = New ToolStrip()
        Me.ProjVcNoToolStripLabel = New ToolStripLabel()
        Me.ProjVcNoToolStripTextBox = New ToolStripTextBox()
        Me.ProjBranchToolStripLabel = New ToolStripLabel()
        Me.ProjBranchToolStripTextBox = New ToolStripTextBox()
        Me.FillByProjVcNoProjBranchToolStripButton = New ToolStripButton()
        Me.FillByVBToolStrip = New ToolStrip()
        Me.ProjVcNoToolStripLabel1 = New ToolStripLabel()
        Me.ProjVcNoToolStripTextBox1 = New ToolStripTextBox()
        Me.Button3 = New Button()
        Me.Button4 = New Button()
        Me.FillByProjVcNoProjBranchEquelToolStripButton = New ToolStripButton()
        Me.FillByVBToolStripButton = New ToolStripButton()
        Me.LinkLabel2 = New LinkLabel()
        Me.PrintPageSizeComboBox = New ComboBox()
        Me.VcNameTxt = New TextBox()
        Me.VcNoTxt = New TextBox()
        Me.VoucherSettingTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.VoucherType = New TextBox()
        Me.partytxt = New TextBox()
        Me.savebttn = New Button()
        Me.ProjectReferNo = New TextBox()
        Me.StockLocationtxt = New TextBox()
        Me.PageSizeTemplateComboBox = New ComboBox()
        Me.PrintHeightTextBox = New TextBox()
        Me.PrintWidthTextBox = New TextBox()
        Me.Button41 = New Button()
        Me.DefaultPrinter2ComboBox = New ComboBox()
        Me.DefaultPrinterComboBox = New ComboBox()
        Me.SavePrinter = New Button()
        Me.SecondPrintChk = New CheckBox()
        Me.PictureBox1 = New PictureBox()
        Me.Label3 = New Label()
        Me.RefreshPrintBtn = New Button()
        Me.Closse = New Button()
        Me.SettingBtn = New Button()
        Me.previewtimer = New Timer(Me.components)
        Me.AutoPrintClickTimer = New Timer(Me.components)
        Me.PrintbtnenableTmr = New Timer(Me.components)
        Me.A5VerticalBtn = New RadioButton()
        Me.DataPanel = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.EditContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FillByProjVcNoProjBranchEquelToolStrip = New System.Windows.Forms.ToolStrip()
        Me.VcSetIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherTypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CusTAndCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxSummaryTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.DataPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Binding sources, one per table the Load handler fills
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.VoucherSettingTBLBindingSource.DataMember = "VoucherSettingTBL"
        Me.VoucherSettingTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.CusTAndCBindingSource.DataMember = "CusTAndC"
        Me.CusTAndCBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.TaxSummaryTBLBindingSource.DataMember = "TaxSummaryTBL"
        Me.TaxSummaryTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.LedgerVoucherTBLBindingSource.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        Me.ProjectHeadBindingSource.DataMember = "ProjectHead"
        Me.ProjectHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Me.TransactionsTBLTableAdapter
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Me.TransactionSingleTBLTableAdapter
        Me.TableAdapterManager.UpdateOrder = DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ReportViewer3: the voucher as printed, from the template chosen in ComboBox2
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "CompanyHead"
        ReportDataSource1.Value = Me.CompanyTBLBindingSource
        ReportDataSource2.Name = "VoucherHeader"
        ReportDataSource2.Value = Me.VoucherSettingTBLBindingSource
        ReportDataSource3.Name = "TransactionSingle"
        ReportDataSource3.Value = Me.TransactionSingleTBLBindingSource
        ReportDataSource4.Name = "TransactionItem"
        ReportDataSource4.Value = Me.TransactionsTBLBindingSource
        ReportDataSource5.Name = "Party"
        ReportDataSource5.Value = Me.LedgerHeadTblBindingSource
        ReportDataSource6.Name = "TaxSummary"
        ReportDataSource6.Value = Me.TaxSummaryTBLBindingSource
        ReportDataSource7.Name = "LedgerVoucher"
        ReportDataSource7.Value = Me.LedgerVoucherTBLBindingSource
        ReportDataSource8.Name = "ProjectHead"
        ReportDataSource8.Value = Me.ProjectHeadBindingSource
        ReportDataSource9.Name = "TermsAndConditions"
        ReportDataSource9.Value = Me.CusTAndCBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.ServerReport.BearerToken = Nothing
        Me.ReportViewer3.TabIndex = 0
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Visible = False
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Visible = False
        '
        'Panel7: template, the form's buttons, the printers and the page size, tool bar and terms boxes
        '
        Me.Panel7.Controls.Add(Me.ComboBox2)
        Me.Panel7.Controls.Add(Me.Button3)
        Me.Panel7.Controls.Add(Me.LinkLabel2)
        Me.Panel7.Controls.Add(Me.Button4)
        Me.Panel7.Controls.Add(Me.RefreshPrintBtn)
        Me.Panel7.Controls.Add(Me.Closse)
        Me.Panel7.Controls.Add(Me.SettingBtn)
        Me.Panel7.Controls.Add(Me.Button1)
        Me.Panel7.Controls.Add(Me.Panel14)
        Me.Panel7.Controls.Add(Me.PageSize)
        Me.Panel7.Controls.Add(Me.PrintTools)
        Me.Panel7.Controls.Add(Me.tancchk)
        Me.Panel7.Controls.Add(Me.Panel4)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1400, 64)
        Me.Panel7.TabIndex = 3
        '
        'Panel3: page size settings; PageSize opens it to 150 and closes it to 5
        '
        Me.Panel3.Controls.Add(Me.PageSizeTemplateComboBox)
        Me.Panel3.Controls.Add(Me.PrintPageSizeComboBox)
        Me.Panel3.Controls.Add(Me.PrintWidthTextBox)
        Me.Panel3.Controls.Add(Me.PrintHeightTextBox)
        Me.Panel3.Controls.Add(Me.savebttn)
        Me.Panel3.Controls.Add(Me.A4Radio)
        Me.Panel3.Controls.Add(Me.LetterRadio)
        Me.Panel3.Controls.Add(Me.A5Btn)
        Me.Panel3.Controls.Add(Me.A5Letter)
        Me.Panel3.Controls.Add(Me.A5VerticalBtn)
        Me.Panel3.Controls.Add(Me.Roll)
        Me.Panel3.Controls.Add(Me.Custom)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1400, 5)
        Me.Panel3.TabIndex = 1
        '
        'ComboBox2: the templates in Templates\Invoices
        '
        Me.ComboBox2.Location = New System.Drawing.Point(6, 6)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox2.TabIndex = 0
        Me.Button3.Location = New System.Drawing.Point(170, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(60, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Show"
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(236, 10)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabIndex = 2
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Templates"
        Me.PageSizeTemplateComboBox.FormattingEnabled = True
        Me.PageSizeTemplateComboBox.Items.AddRange(New Object() {"A4", "Letter", "A5", "A5 Vertical", "A5 Letter", "ThermalRoll", "Custom"})
        Me.PageSizeTemplateComboBox.Location = New System.Drawing.Point(6, 6)
        Me.PageSizeTemplateComboBox.Name = "PageSizeTemplateComboBox"
        Me.PageSizeTemplateComboBox.Size = New System.Drawing.Size(110, 21)
        Me.PageSizeTemplateComboBox.TabIndex = 3
        Me.PrintPageSizeComboBox.Location = New System.Drawing.Point(6, 6)
        Me.PrintPageSizeComboBox.Name = "PrintPageSizeComboBox"
        Me.PrintPageSizeComboBox.Size = New System.Drawing.Size(110, 21)
        Me.PrintPageSizeComboBox.Visible = False
        Me.PrintWidthTextBox.Location = New System.Drawing.Point(122, 6)
        Me.PrintWidthTextBox.Name = "PrintWidthTextBox"
        Me.PrintWidthTextBox.Size = New System.Drawing.Size(50, 20)
        Me.PrintWidthTextBox.TabIndex = 4
        Me.PrintWidthTextBox.Text = "8.27"
        Me.PrintHeightTextBox.Location = New System.Drawing.Point(176, 6)
        Me.PrintHeightTextBox.Name = "PrintHeightTextBox"
        Me.PrintHeightTextBox.Size = New System.Drawing.Size(50, 20)
        Me.PrintHeightTextBox.TabIndex = 5
        Me.PrintHeightTextBox.Text = "11.69"
        Me.savebttn.Location = New System.Drawing.Point(236, 5)
        Me.savebttn.Name = "savebttn"
        Me.savebttn.Size = New System.Drawing.Size(60, 23)
        Me.savebttn.TabIndex = 6
        Me.savebttn.Text = "Save"
        Me.Button4.Location = New System.Drawing.Point(482, 5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 23)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Close"
        Me.Button4.Visible = False
        Me.RefreshPrintBtn.Location = New System.Drawing.Point(310, 5)
        Me.RefreshPrintBtn.Name = "RefreshPrintBtn"
        Me.RefreshPrintBtn.Size = New System.Drawing.Size(80, 23)
        Me.RefreshPrintBtn.TabIndex = 7
        Me.RefreshPrintBtn.Text = "Print"
        Me.Closse.Location = New System.Drawing.Point(396, 5)
        Me.Closse.Name = "Closse"
        Me.Closse.Size = New System.Drawing.Size(60, 23)
        Me.Closse.TabIndex = 8
        Me.Closse.Text = "Close"
        Me.SettingBtn.Location = New System.Drawing.Point(462, 5)
        Me.SettingBtn.Name = "SettingBtn"
        Me.SettingBtn.Size = New System.Drawing.Size(70, 23)
        Me.SettingBtn.TabIndex = 9
        Me.SettingBtn.Text = "Settings"
        Me.Button1.Location = New System.Drawing.Point(538, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Print Settings"
        '
        'Panel14: the printers the voucher type prints on, shown in design mode or by Settings
        '
        Me.Panel14.Controls.Add(Me.Label3)
        Me.Panel14.Controls.Add(Me.DefaultPrinterComboBox)
        Me.Panel14.Controls.Add(Me.SecondPrintChk)
        Me.Panel14.Controls.Add(Me.DefaultPrinter2ComboBox)
        Me.Panel14.Controls.Add(Me.SavePrinter)
        Me.Panel14.Controls.Add(Me.PictureBox1)
        Me.Panel14.Controls.Add(Me.Button41)
        Me.Panel14.Location = New System.Drawing.Point(634, 2)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(560, 30)
        Me.Panel14.Visible = False
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Printer"
        Me.DefaultPrinterComboBox.Location = New System.Drawing.Point(50, 4)
        Me.DefaultPrinterComboBox.Name = "DefaultPrinterComboBox"
        Me.DefaultPrinterComboBox.Size = New System.Drawing.Size(150, 21)
        Me.SecondPrintChk.AutoSize = True
        Me.SecondPrintChk.Location = New System.Drawing.Point(206, 6)
        Me.SecondPrintChk.Name = "SecondPrintChk"
        Me.SecondPrintChk.Text = "Second Print"
        Me.DefaultPrinter2ComboBox.Location = New System.Drawing.Point(300, 4)
        Me.DefaultPrinter2ComboBox.Name = "DefaultPrinter2ComboBox"
        Me.DefaultPrinter2ComboBox.Size = New System.Drawing.Size(150, 21)
        Me.DefaultPrinter2ComboBox.Visible = False
        Me.SavePrinter.Location = New System.Drawing.Point(456, 3)
        Me.SavePrinter.Name = "SavePrinter"
        Me.SavePrinter.Size = New System.Drawing.Size(60, 23)
        Me.SavePrinter.Text = "Save"
        Me.PictureBox1.Location = New System.Drawing.Point(520, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.Button41.Name = "Button41"
        Me.Button41.Visible = False
        '
        'Page size radios
        '
        Me.A4Radio.AutoSize = True
        Me.A4Radio.Location = New System.Drawing.Point(6, 36)
        Me.A4Radio.Name = "A4Radio"
        Me.A4Radio.Text = "A4"
        Me.LetterRadio.AutoSize = True
        Me.LetterRadio.Location = New System.Drawing.Point(56, 36)
        Me.LetterRadio.Name = "LetterRadio"
        Me.LetterRadio.Text = "Letter"
        Me.A5Btn.AutoSize = True
        Me.A5Btn.Location = New System.Drawing.Point(120, 36)
        Me.A5Btn.Name = "A5Btn"
        Me.A5Btn.Text = "A5"
        Me.A5Letter.AutoSize = True
        Me.A5Letter.Location = New System.Drawing.Point(170, 36)
        Me.A5Letter.Name = "A5Letter"
        Me.A5Letter.Text = "A5 Letter"
        Me.A5VerticalBtn.AutoSize = True
        Me.A5VerticalBtn.Location = New System.Drawing.Point(250, 36)
        Me.A5VerticalBtn.Name = "A5VerticalBtn"
        Me.A5VerticalBtn.Text = "A5 Vertical"
        Me.Roll.AutoSize = True
        Me.Roll.Location = New System.Drawing.Point(340, 36)
        Me.Roll.Name = "Roll"
        Me.Roll.Text = "Thermal Roll"
        Me.Custom.AutoSize = True
        Me.Custom.Location = New System.Drawing.Point(440, 36)
        Me.Custom.Name = "Custom"
        Me.Custom.Text = "Custom"
        Me.PageSize.AutoSize = True
        Me.PageSize.Location = New System.Drawing.Point(6, 36)
        Me.PageSize.Name = "PageSize"
        Me.PageSize.Text = "Page Size"
        Me.PrintTools.AutoSize = True
        Me.PrintTools.Location = New System.Drawing.Point(96, 36)
        Me.PrintTools.Name = "PrintTools"
        Me.PrintTools.Text = "Print Tools"
        Me.tancchk.AutoSize = True
        Me.tancchk.Location = New System.Drawing.Point(186, 36)
        Me.tancchk.Name = "tancchk"
        Me.tancchk.Text = "Terms"
        '
        'Panel4: terms and conditions
        '
        Me.Panel4.Location = New System.Drawing.Point(266, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(200, 28)
        Me.Panel4.Visible = False
        '
        'DataPanel: the voucher keys handed over by the opener and the grid the code reads
        '
        Me.DataPanel.Controls.Add(Me.VoucherType)
        Me.DataPanel.Controls.Add(Me.VcNameTxt)
        Me.DataPanel.Controls.Add(Me.VcNoTxt)
        Me.DataPanel.Controls.Add(Me.ProjectReferNo)
        Me.DataPanel.Controls.Add(Me.partytxt)
        Me.DataPanel.Controls.Add(Me.StockLocationtxt)
        Me.DataPanel.Controls.Add(Me.VoucherSettingTBLDataGridView)
        Me.DataPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataPanel.Name = "DataPanel"
        Me.DataPanel.Size = New System.Drawing.Size(1000, 60)
        Me.DataPanel.TabIndex = 2
        Me.VoucherType.Location = New System.Drawing.Point(6, 4)
        Me.VoucherType.Name = "VoucherType"
        Me.VoucherType.Size = New System.Drawing.Size(90, 20)
        Me.VcNameTxt.Location = New System.Drawing.Point(100, 4)
        Me.VcNameTxt.Name = "VcNameTxt"
        Me.VcNameTxt.Size = New System.Drawing.Size(90, 20)
        Me.VcNoTxt.Location = New System.Drawing.Point(194, 4)
        Me.VcNoTxt.Name = "VcNoTxt"
        Me.VcNoTxt.Size = New System.Drawing.Size(60, 20)
        Me.ProjectReferNo.Location = New System.Drawing.Point(258, 4)
        Me.ProjectReferNo.Name = "ProjectReferNo"
        Me.ProjectReferNo.Size = New System.Drawing.Size(60, 20)
        Me.partytxt.Location = New System.Drawing.Point(322, 4)
        Me.partytxt.Name = "partytxt"
        Me.partytxt.Size = New System.Drawing.Size(120, 20)
        Me.StockLocationtxt.Location = New System.Drawing.Point(446, 4)
        Me.StockLocationtxt.Name = "StockLocationtxt"
        Me.StockLocationtxt.Size = New System.Drawing.Size(90, 20)
        '
        'VoucherSettingTBLDataGridView: Cells(1) is the voucher type
        '
        Me.VoucherSettingTBLDataGridView.AllowUserToAddRows = False
        Me.VoucherSettingTBLDataGridView.AutoGenerateColumns = False
        Me.VoucherSettingTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VcSetIDColumn, Me.VoucherTypeColumn, Me.VoucherNameColumn})
        Me.VoucherSettingTBLDataGridView.DataSource = Me.VoucherSettingTBLBindingSource
        Me.VoucherSettingTBLDataGridView.Location = New System.Drawing.Point(640, 2)
        Me.VoucherSettingTBLDataGridView.Name = "VoucherSettingTBLDataGridView"
        Me.VoucherSettingTBLDataGridView.Size = New System.Drawing.Size(170, 56)
        Me.VcSetIDColumn.DataPropertyName = "VcSetID"
        Me.VcSetIDColumn.HeaderText = "VcSetID"
        Me.VcSetIDColumn.Name = "VcSetIDColumn"
        Me.VoucherTypeColumn.DataPropertyName = "VoucherType"
        Me.VoucherTypeColumn.HeaderText = "VoucherType"
        Me.VoucherTypeColumn.Name = "VoucherTypeColumn"
        Me.VoucherNameColumn.DataPropertyName = "VoucherName"
        Me.VoucherNameColumn.HeaderText = "VoucherName"
        Me.VoucherNameColumn.Name = "VoucherNameColumn"
        '
        'ContextMenuStrip1: the template menu LinkLabel2 opens for Admin
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportNewTemplatesFromStoreToolStripMenuItem, Me.ImportTemplatesFromFileToolStripMenuItem, Me.CopyTemplateToolStripMenuItem, Me.DeleteTemplateToolStripMenuItem, Me.ReDesignTemplateToolStripMenuItem, Me.RefreshTemplateToolStripMenuItem, Me.EditContentsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ImportNewTemplatesFromStoreToolStripMenuItem.Text = "Import New Templates From Store"
        Me.ImportTemplatesFromFileToolStripMenuItem.Text = "Import Templates From File"
        Me.CopyTemplateToolStripMenuItem.Text = "Copy Template"
        Me.DeleteTemplateToolStripMenuItem.Text = "Delete Template"
        Me.ReDesignTemplateToolStripMenuItem.Text = "ReDesign Template"
        Me.RefreshTemplateToolStripMenuItem.Text = "Refresh Template"
        Me.EditContentsToolStripMenuItem.Text = "Edit Contents"
        '
        'Fill tool strips of the table adapters (not shown)
        '
        Me.TransactionsTBLBindingNavigator.AddNewItem = Nothing
        Me.TransactionsTBLBindingNavigator.BindingSource = Me.TransactionsTBLBindingSource
        Me.TransactionsTBLBindingNavigator.DeleteItem = Nothing
        Me.TransactionsTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TransactionsTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TransactionsTBLBindingNavigatorSaveItem})
        Me.TransactionsTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TransactionsTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TransactionsTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TransactionsTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TransactionsTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TransactionsTBLBindingNavigator.Visible = False
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedSinVoucherNameToolStripLabel, Me.LedSinVoucherNameToolStripTextBox, Me.LedSinBranchToolStripLabel, Me.LedSinBranchToolStripTextBox, Me.LedSinVoucherNoToolStripLabel, Me.LedSinVoucherNoToolStripTextBox, Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStripButton})
        Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip.Visible = False
        Me.FillByProjVcNoProjBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjVcNoToolStripLabel, Me.ProjVcNoToolStripTextBox, Me.ProjBranchToolStripLabel, Me.ProjBranchToolStripTextBox, Me.FillByProjVcNoProjBranchToolStripButton})
        Me.FillByProjVcNoProjBranchToolStrip.Visible = False
        Me.FillByVBToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjVcNoToolStripLabel1, Me.ProjVcNoToolStripTextBox1, Me.ProjBranchToolStripTextBox1, Me.FillByVBToolStripButton})
        Me.FillByVBToolStrip.Visible = False
        Me.FillByProjVcNoProjBranchEquelToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjVcNoToolStripTextBox2, Me.ProjBranchToolStripTextBox2, Me.FillByProjVcNoProjBranchEquelToolStripButton})
        Me.FillByProjVcNoProjBranchEquelToolStrip.Visible = False
        '
        'Timer1: started by the opener; loads the voucher, then starts the print timers
        '
        Me.Timer1.Interval = 100
        Me.previewtimer.Interval = 100
        Me.AutoPrintClickTimer.Interval = 1000
        Me.PrintbtnenableTmr.Interval = 2000
        '
        'InvoiceQPFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.ReportViewer3)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.DataPanel)
        Me.Controls.Add(Me.TransactionsTBLBindingNavigator)
        Me.Controls.Add(Me.FillByLedSinVoucherNameLedSinBranchLedSinVoucherNoToolStrip)
        Me.Controls.Add(Me.FillByProjVcNoProjBranchToolStrip)
        Me.Controls.Add(Me.FillByVBToolStrip)
        Me.Controls.Add(Me.FillByProjVcNoProjBranchEquelToolStrip)
        Me.KeyPreview = True
        Me.Name = "InvoiceQPFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quick Print"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CusTAndCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxSummaryTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherSettingTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.DataPanel.ResumeLayout(False)
        Me.DataPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents EditContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FillByProjVcNoProjBranchEquelToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents VcSetIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VoucherTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VoucherNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
