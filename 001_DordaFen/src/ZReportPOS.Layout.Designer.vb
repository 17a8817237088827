' Layout of the shift tender and Z-report screen (no layout was kept for it): creates the controls
' the other pieces of this class use. Shift tab: user, date, shift buttons and the shift rows of
' ZPOSReport (grid columns in the order the code indexes them: date, user, shift, branch); Tender tab:
' the counted notes and the opening/closing amounts bound to the shift row; Z-Report tab: the
' figures, the shift's sales and returns and the payment summaries; Print tab: the report viewer.
' The bound boxes only show the shift row; Done writes the tender boxes into it (a blank amount
' box would not parse as money and would stop the form from closing if it wrote on leaving).
Partial Class ZReportPOS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.UserAcc2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZPOSReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZPOSReportBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionSingleTBLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionSingleTBLBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportTittleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MOPSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MOPBankSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MOPCreditSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MOPEmployeeSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserAcc2TableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UserAcc2TableAdapter()
        Me.ZPOSReportTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ZPOSReportTableAdapter()
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.CompanyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.ReportTittleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter()
        Me.MOPSummaryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.MOPSummaryTableAdapter()
        Me.MOPBankSummaryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.MOPBankSummaryTableAdapter()
        Me.MOPCreditSummaryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.MOPCreditSummaryTableAdapter()
        Me.MOPEmployeeSummaryTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.MOPEmployeeSummaryTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSDateTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSMOPCashAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSMOPBankAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSMOPCreditAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MOPSalesRtn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.ZPOSReportDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.TransactionSingleTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.MOPSummaryDataGridView = New System.Windows.Forms.DataGridView()
        Me.MOPBankSummaryDataGridView = New System.Windows.Forms.DataGridView()
        Me.MOPCreditSummaryDataGridView = New System.Windows.Forms.DataGridView()
        Me.MOPEmployeeSummaryDataGridView = New System.Windows.Forms.DataGridView()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReDesignTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadTemplatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportTemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DatePic = New System.Windows.Forms.DateTimePicker()
        Me.Shift1Btn = New System.Windows.Forms.Button()
        Me.Shift2Btn = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.ShiftLBL = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ZOpeningSaveLabel3 = New System.Windows.Forms.Label()
        Me.ZClosingSaveLabel5 = New System.Windows.Forms.Label()
        Me.ZClosingSaveLabel3 = New System.Windows.Forms.Label()
        Me.Currency01 = New System.Windows.Forms.TextBox()
        Me.Qty01 = New System.Windows.Forms.TextBox()
        Me.Total01 = New System.Windows.Forms.Label()
        Me.Currency02 = New System.Windows.Forms.TextBox()
        Me.Qty02 = New System.Windows.Forms.TextBox()
        Me.Total02 = New System.Windows.Forms.Label()
        Me.Currency03 = New System.Windows.Forms.TextBox()
        Me.Qty03 = New System.Windows.Forms.TextBox()
        Me.Total03 = New System.Windows.Forms.Label()
        Me.Currency04 = New System.Windows.Forms.TextBox()
        Me.Qty04 = New System.Windows.Forms.TextBox()
        Me.Total04 = New System.Windows.Forms.Label()
        Me.Currency05 = New System.Windows.Forms.TextBox()
        Me.Qty05 = New System.Windows.Forms.TextBox()
        Me.Total05 = New System.Windows.Forms.Label()
        Me.Currency06 = New System.Windows.Forms.TextBox()
        Me.Qty06 = New System.Windows.Forms.TextBox()
        Me.Total06 = New System.Windows.Forms.Label()
        Me.Currency07 = New System.Windows.Forms.TextBox()
        Me.Qty07 = New System.Windows.Forms.TextBox()
        Me.Total07 = New System.Windows.Forms.Label()
        Me.Currency08 = New System.Windows.Forms.TextBox()
        Me.Qty08 = New System.Windows.Forms.TextBox()
        Me.Total08 = New System.Windows.Forms.Label()
        Me.Currency09 = New System.Windows.Forms.TextBox()
        Me.Qty09 = New System.Windows.Forms.TextBox()
        Me.Total09 = New System.Windows.Forms.Label()
        Me.Currency10 = New System.Windows.Forms.TextBox()
        Me.Qty10 = New System.Windows.Forms.TextBox()
        Me.Total10 = New System.Windows.Forms.Label()
        Me.Currency11 = New System.Windows.Forms.TextBox()
        Me.Qty11 = New System.Windows.Forms.TextBox()
        Me.Total11 = New System.Windows.Forms.Label()
        Me.Currency12 = New System.Windows.Forms.TextBox()
        Me.Qty12 = New System.Windows.Forms.TextBox()
        Me.Total12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Total13 = New System.Windows.Forms.TextBox()
        Me.Total = New System.Windows.Forms.Label()
        Me.Openradio = New System.Windows.Forms.RadioButton()
        Me.CloseRadio = New System.Windows.Forms.RadioButton()
        Me.ZOpeningCashTextBox = New System.Windows.Forms.TextBox()
        Me.ZOpeningBankTextBox = New System.Windows.Forms.TextBox()
        Me.ZOpeningTimeTextBox = New System.Windows.Forms.TextBox()
        Me.ZOpeningSaveLabel1 = New System.Windows.Forms.Label()
        Me.ZClosingCashTextBox = New System.Windows.Forms.TextBox()
        Me.ZClosingBankTextBox = New System.Windows.Forms.TextBox()
        Me.ZClosingTimeTextBox = New System.Windows.Forms.TextBox()
        Me.ZClosingSaveLabel1 = New System.Windows.Forms.Label()
        Me.startdatepicker = New System.Windows.Forms.DateTimePicker()
        Me.starttimepicker = New System.Windows.Forms.DateTimePicker()
        Me.ZClosingdateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.doneBtn = New System.Windows.Forms.Button()
        Me.ZUserLabel1 = New System.Windows.Forms.Label()
        Me.ZShiftLabel1 = New System.Windows.Forms.Label()
        Me.ZBranchLabel1 = New System.Windows.Forms.Label()
        Me.ZOpeningTimeLabel1 = New System.Windows.Forms.Label()
        Me.ZClosingTimeLabel1 = New System.Windows.Forms.Label()
        Me.ZOpeningCashLabel2 = New System.Windows.Forms.Label()
        Me.ZCashSalesLabel1 = New System.Windows.Forms.Label()
        Me.ZCashReturnLabel1 = New System.Windows.Forms.Label()
        Me.ZNetCashSalesLabel1 = New System.Windows.Forms.Label()
        Me.ZNetCashLabel1 = New System.Windows.Forms.Label()
        Me.ZOpeningBankLabel2 = New System.Windows.Forms.Label()
        Me.ZBankSalesLabel1 = New System.Windows.Forms.Label()
        Me.ZBankReturnLabel1 = New System.Windows.Forms.Label()
        Me.ZNetBankSalesLabel1 = New System.Windows.Forms.Label()
        Me.ZNetBankLabel1 = New System.Windows.Forms.Label()
        Me.ZOpeningCashLabel4 = New System.Windows.Forms.Label()
        Me.ZOpeningBankLabel4 = New System.Windows.Forms.Label()
        Me.ZNetCashSalesLabel3 = New System.Windows.Forms.Label()
        Me.ZNetBankSalesLabel3 = New System.Windows.Forms.Label()
        Me.ZCollectionSysLabel1 = New System.Windows.Forms.Label()
        Me.ZClosingCashLabel2 = New System.Windows.Forms.Label()
        Me.ZClosingBankLabel2 = New System.Windows.Forms.Label()
        Me.ZCollectionCountedLabel1 = New System.Windows.Forms.Label()
        Me.ZVariationsLabel1 = New System.Windows.Forms.Label()
        Me.templates = New System.Windows.Forms.ComboBox()
        Me.MoreTemplate = New System.Windows.Forms.LinkLabel()
        Me.pvtemplagridbtn = New System.Windows.Forms.Button()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.SummaryBTN = New System.Windows.Forms.Button()
        Me.generatedatpicker = New System.Windows.Forms.DateTimePicker()
        Me.reportgeneratedtime = New System.Windows.Forms.DateTimePicker()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZPOSReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZPOSReportBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPBankSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPCreditSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPEmployeeSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZPOSReportDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPBankSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPCreditSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MOPEmployeeSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UserAcc2BindingSource
        '
        Me.UserAcc2BindingSource.DataMember = "UserAcc2"
        Me.UserAcc2BindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ZPOSReportBindingSource
        '
        Me.ZPOSReportBindingSource.DataMember = "ZPOSReport"
        Me.ZPOSReportBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ZPOSReportBindingSource1
        '
        Me.ZPOSReportBindingSource1.DataMember = "ZPOSReport"
        Me.ZPOSReportBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionSingleTBLBindingSource1
        '
        Me.TransactionSingleTBLBindingSource1.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionSingleTBLBindingSource2
        '
        Me.TransactionSingleTBLBindingSource2.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource2.DataSource = Me.DordaFenDBDataSet
        '
        'CompanyTBLBindingSource
        '
        Me.CompanyTBLBindingSource.DataMember = "CompanyTBL"
        Me.CompanyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ReportTittleBindingSource
        '
        Me.ReportTittleBindingSource.DataMember = "ReportTittle"
        Me.ReportTittleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'MOPSummaryBindingSource
        '
        Me.MOPSummaryBindingSource.DataMember = "MOPSummary"
        Me.MOPSummaryBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'MOPBankSummaryBindingSource
        '
        Me.MOPBankSummaryBindingSource.DataMember = "MOPBankSummary"
        Me.MOPBankSummaryBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'MOPCreditSummaryBindingSource
        '
        Me.MOPCreditSummaryBindingSource.DataMember = "MOPCreditSummary"
        Me.MOPCreditSummaryBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'MOPEmployeeSummaryBindingSource
        '
        Me.MOPEmployeeSummaryBindingSource.DataMember = "MOPEmployeeSummary"
        Me.MOPEmployeeSummaryBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'UserAcc2TableAdapter
        '
        Me.UserAcc2TableAdapter.ClearBeforeFill = True
        '
        'ZPOSReportTableAdapter
        '
        Me.ZPOSReportTableAdapter.ClearBeforeFill = True
        '
        'TransactionSingleTBLTableAdapter
        '
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
        '
        'CompanyTBLTableAdapter
        '
        Me.CompanyTBLTableAdapter.ClearBeforeFill = True
        '
        'ReportTittleTableAdapter
        '
        Me.ReportTittleTableAdapter.ClearBeforeFill = True
        '
        'MOPSummaryTableAdapter
        '
        Me.MOPSummaryTableAdapter.ClearBeforeFill = True
        '
        'MOPBankSummaryTableAdapter
        '
        Me.MOPBankSummaryTableAdapter.ClearBeforeFill = True
        '
        'MOPCreditSummaryTableAdapter
        '
        Me.MOPCreditSummaryTableAdapter.ClearBeforeFill = True
        '
        'MOPEmployeeSummaryTableAdapter
        '
        Me.MOPEmployeeSummaryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.ZPOSReportTableAdapter = Me.ZPOSReportTableAdapter
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.DatePic)
        Me.TabPage1.Controls.Add(Me.Shift1Btn)
        Me.TabPage1.Controls.Add(Me.Shift2Btn)
        Me.TabPage1.Controls.Add(Me.RadioButton1)
        Me.TabPage1.Controls.Add(Me.RadioButton2)
        Me.TabPage1.Controls.Add(Me.ShiftLBL)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.ZOpeningSaveLabel3)
        Me.TabPage1.Controls.Add(Me.ZClosingSaveLabel5)
        Me.TabPage1.Controls.Add(Me.ZClosingSaveLabel3)
        Me.TabPage1.Controls.Add(Me.ZPOSReportDataGridView)
        Me.TabPage1.Controls.Add(Me.DataGridView3)
        Me.TabPage1.Controls.Add(Me.DataGridView2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Shift"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(10, 10)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 23)
        Me.ComboBox1.TabIndex = 1
        '
        'DatePic
        '
        Me.DatePic.Location = New System.Drawing.Point(220, 10)
        Me.DatePic.Name = "DatePic"
        Me.DatePic.Size = New System.Drawing.Size(200, 23)
        Me.DatePic.TabIndex = 2
        Me.DatePic.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        '
        'Shift1Btn
        '
        Me.Shift1Btn.Location = New System.Drawing.Point(10, 45)
        Me.Shift1Btn.Name = "Shift1Btn"
        Me.Shift1Btn.Size = New System.Drawing.Size(229, 40)
        Me.Shift1Btn.TabIndex = 3
        Me.Shift1Btn.Text = "SHIFT-1"
        Me.Shift1Btn.UseVisualStyleBackColor = False
        Me.Shift1Btn.BackColor = System.Drawing.Color.Teal
        Me.Shift1Btn.ForeColor = System.Drawing.Color.White
        '
        'Shift2Btn
        '
        Me.Shift2Btn.Location = New System.Drawing.Point(250, 45)
        Me.Shift2Btn.Name = "Shift2Btn"
        Me.Shift2Btn.Size = New System.Drawing.Size(229, 40)
        Me.Shift2Btn.TabIndex = 4
        Me.Shift2Btn.Text = "SHIFT-2"
        Me.Shift2Btn.UseVisualStyleBackColor = False
        Me.Shift2Btn.BackColor = System.Drawing.Color.Teal
        Me.Shift2Btn.ForeColor = System.Drawing.Color.White
        Me.Shift2Btn.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(10, 95)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(100, 23)
        Me.RadioButton1.TabIndex = 5
        Me.RadioButton1.Text = "Shift 1"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(120, 95)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(100, 23)
        Me.RadioButton2.TabIndex = 6
        Me.RadioButton2.Text = "Shift 2"
        '
        'ShiftLBL
        '
        Me.ShiftLBL.Location = New System.Drawing.Point(230, 95)
        Me.ShiftLBL.Name = "ShiftLBL"
        Me.ShiftLBL.Size = New System.Drawing.Size(120, 23)
        Me.ShiftLBL.TabIndex = 7
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 125)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(150, 40)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "OPEN SHIFT"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(170, 125)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 40)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "CLOSE SHIFT"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ZOpeningSaveLabel3
        '
        Me.ZOpeningSaveLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource1, "ZOpeningSave", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZOpeningSaveLabel3.Location = New System.Drawing.Point(10, 175)
        Me.ZOpeningSaveLabel3.Name = "ZOpeningSaveLabel3"
        Me.ZOpeningSaveLabel3.Size = New System.Drawing.Size(1, 1)
        Me.ZOpeningSaveLabel3.TabIndex = 10
        Me.ZOpeningSaveLabel3.Visible = False
        '
        'ZClosingSaveLabel5
        '
        Me.ZClosingSaveLabel5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource1, "ZClosingSave", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZClosingSaveLabel5.Location = New System.Drawing.Point(10, 175)
        Me.ZClosingSaveLabel5.Name = "ZClosingSaveLabel5"
        Me.ZClosingSaveLabel5.Size = New System.Drawing.Size(1, 1)
        Me.ZClosingSaveLabel5.TabIndex = 11
        Me.ZClosingSaveLabel5.Visible = False
        '
        'ZClosingSaveLabel3
        '
        Me.ZClosingSaveLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZClosingSave", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZClosingSaveLabel3.Location = New System.Drawing.Point(10, 175)
        Me.ZClosingSaveLabel3.Name = "ZClosingSaveLabel3"
        Me.ZClosingSaveLabel3.Size = New System.Drawing.Size(1, 1)
        Me.ZClosingSaveLabel3.TabIndex = 12
        Me.ZClosingSaveLabel3.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Currency01)
        Me.TabPage2.Controls.Add(Me.Qty01)
        Me.TabPage2.Controls.Add(Me.Total01)
        Me.TabPage2.Controls.Add(Me.Currency02)
        Me.TabPage2.Controls.Add(Me.Qty02)
        Me.TabPage2.Controls.Add(Me.Total02)
        Me.TabPage2.Controls.Add(Me.Currency03)
        Me.TabPage2.Controls.Add(Me.Qty03)
        Me.TabPage2.Controls.Add(Me.Total03)
        Me.TabPage2.Controls.Add(Me.Currency04)
        Me.TabPage2.Controls.Add(Me.Qty04)
        Me.TabPage2.Controls.Add(Me.Total04)
        Me.TabPage2.Controls.Add(Me.Currency05)
        Me.TabPage2.Controls.Add(Me.Qty05)
        Me.TabPage2.Controls.Add(Me.Total05)
        Me.TabPage2.Controls.Add(Me.Currency06)
        Me.TabPage2.Controls.Add(Me.Qty06)
        Me.TabPage2.Controls.Add(Me.Total06)
        Me.TabPage2.Controls.Add(Me.Currency07)
        Me.TabPage2.Controls.Add(Me.Qty07)
        Me.TabPage2.Controls.Add(Me.Total07)
        Me.TabPage2.Controls.Add(Me.Currency08)
        Me.TabPage2.Controls.Add(Me.Qty08)
        Me.TabPage2.Controls.Add(Me.Total08)
        Me.TabPage2.Controls.Add(Me.Currency09)
        Me.TabPage2.Controls.Add(Me.Qty09)
        Me.TabPage2.Controls.Add(Me.Total09)
        Me.TabPage2.Controls.Add(Me.Currency10)
        Me.TabPage2.Controls.Add(Me.Qty10)
        Me.TabPage2.Controls.Add(Me.Total10)
        Me.TabPage2.Controls.Add(Me.Currency11)
        Me.TabPage2.Controls.Add(Me.Qty11)
        Me.TabPage2.Controls.Add(Me.Total11)
        Me.TabPage2.Controls.Add(Me.Currency12)
        Me.TabPage2.Controls.Add(Me.Qty12)
        Me.TabPage2.Controls.Add(Me.Total12)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Total13)
        Me.TabPage2.Controls.Add(Me.Total)
        Me.TabPage2.Controls.Add(Me.Openradio)
        Me.TabPage2.Controls.Add(Me.CloseRadio)
        Me.TabPage2.Controls.Add(Me.ZOpeningCashTextBox)
        Me.TabPage2.Controls.Add(Me.ZOpeningBankTextBox)
        Me.TabPage2.Controls.Add(Me.ZOpeningTimeTextBox)
        Me.TabPage2.Controls.Add(Me.ZOpeningSaveLabel1)
        Me.TabPage2.Controls.Add(Me.ZClosingCashTextBox)
        Me.TabPage2.Controls.Add(Me.ZClosingBankTextBox)
        Me.TabPage2.Controls.Add(Me.ZClosingTimeTextBox)
        Me.TabPage2.Controls.Add(Me.ZClosingSaveLabel1)
        Me.TabPage2.Controls.Add(Me.startdatepicker)
        Me.TabPage2.Controls.Add(Me.starttimepicker)
        Me.TabPage2.Controls.Add(Me.ZClosingdateDateTimePicker)
        Me.TabPage2.Controls.Add(Me.doneBtn)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Tender"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Currency01
        '
        Me.Currency01.Location = New System.Drawing.Point(10, 10)
        Me.Currency01.Name = "Currency01"
        Me.Currency01.Size = New System.Drawing.Size(80, 23)
        Me.Currency01.TabIndex = 13
        '
        'Qty01
        '
        Me.Qty01.Location = New System.Drawing.Point(100, 10)
        Me.Qty01.Name = "Qty01"
        Me.Qty01.Size = New System.Drawing.Size(60, 23)
        Me.Qty01.TabIndex = 14
        '
        'Total01
        '
        Me.Total01.Location = New System.Drawing.Point(170, 10)
        Me.Total01.Name = "Total01"
        Me.Total01.Size = New System.Drawing.Size(100, 23)
        Me.Total01.TabIndex = 15
        '
        'Currency02
        '
        Me.Currency02.Location = New System.Drawing.Point(10, 38)
        Me.Currency02.Name = "Currency02"
        Me.Currency02.Size = New System.Drawing.Size(80, 23)
        Me.Currency02.TabIndex = 16
        '
        'Qty02
        '
        Me.Qty02.Location = New System.Drawing.Point(100, 38)
        Me.Qty02.Name = "Qty02"
        Me.Qty02.Size = New System.Drawing.Size(60, 23)
        Me.Qty02.TabIndex = 17
        '
        'Total02
        '
        Me.Total02.Location = New System.Drawing.Point(170, 38)
        Me.Total02.Name = "Total02"
        Me.Total02.Size = New System.Drawing.Size(100, 23)
        Me.Total02.TabIndex = 18
        '
        'Currency03
        '
        Me.Currency03.Location = New System.Drawing.Point(10, 66)
        Me.Currency03.Name = "Currency03"
        Me.Currency03.Size = New System.Drawing.Size(80, 23)
        Me.Currency03.TabIndex = 19
        '
        'Qty03
        '
        Me.Qty03.Location = New System.Drawing.Point(100, 66)
        Me.Qty03.Name = "Qty03"
        Me.Qty03.Size = New System.Drawing.Size(60, 23)
        Me.Qty03.TabIndex = 20
        '
        'Total03
        '
        Me.Total03.Location = New System.Drawing.Point(170, 66)
        Me.Total03.Name = "Total03"
        Me.Total03.Size = New System.Drawing.Size(100, 23)
        Me.Total03.TabIndex = 21
        '
        'Currency04
        '
        Me.Currency04.Location = New System.Drawing.Point(10, 94)
        Me.Currency04.Name = "Currency04"
        Me.Currency04.Size = New System.Drawing.Size(80, 23)
        Me.Currency04.TabIndex = 22
        '
        'Qty04
        '
        Me.Qty04.Location = New System.Drawing.Point(100, 94)
        Me.Qty04.Name = "Qty04"
        Me.Qty04.Size = New System.Drawing.Size(60, 23)
        Me.Qty04.TabIndex = 23
        '
        'Total04
        '
        Me.Total04.Location = New System.Drawing.Point(170, 94)
        Me.Total04.Name = "Total04"
        Me.Total04.Size = New System.Drawing.Size(100, 23)
        Me.Total04.TabIndex = 24
        '
        'Currency05
        '
        Me.Currency05.Location = New System.Drawing.Point(10, 122)
        Me.Currency05.Name = "Currency05"
        Me.Currency05.Size = New System.Drawing.Size(80, 23)
        Me.Currency05.TabIndex = 25
        '
        'Qty05
        '
        Me.Qty05.Location = New System.Drawing.Point(100, 122)
        Me.Qty05.Name = "Qty05"
        Me.Qty05.Size = New System.Drawing.Size(60, 23)
        Me.Qty05.TabIndex = 26
        '
        'Total05
        '
        Me.Total05.Location = New System.Drawing.Point(170, 122)
        Me.Total05.Name = "Total05"
        Me.Total05.Size = New System.Drawing.Size(100, 23)
        Me.Total05.TabIndex = 27
        '
        'Currency06
        '
        Me.Currency06.Location = New System.Drawing.Point(10, 150)
        Me.Currency06.Name = "Currency06"
        Me.Currency06.Size = New System.Drawing.Size(80, 23)
        Me.Currency06.TabIndex = 28
        '
        'Qty06
        '
        Me.Qty06.Location = New System.Drawing.Point(100, 150)
        Me.Qty06.Name = "Qty06"
        Me.Qty06.Size = New System.Drawing.Size(60, 23)
        Me.Qty06.TabIndex = 29
        '
        'Total06
        '
        Me.Total06.Location = New System.Drawing.Point(170, 150)
        Me.Total06.Name = "Total06"
        Me.Total06.Size = New System.Drawing.Size(100, 23)
        Me.Total06.TabIndex = 30
        '
        'Currency07
        '
        Me.Currency07.Location = New System.Drawing.Point(10, 178)
        Me.Currency07.Name = "Currency07"
        Me.Currency07.Size = New System.Drawing.Size(80, 23)
        Me.Currency07.TabIndex = 31
        '
        'Qty07
        '
        Me.Qty07.Location = New System.Drawing.Point(100, 178)
        Me.Qty07.Name = "Qty07"
        Me.Qty07.Size = New System.Drawing.Size(60, 23)
        Me.Qty07.TabIndex = 32
        '
        'Total07
        '
        Me.Total07.Location = New System.Drawing.Point(170, 178)
        Me.Total07.Name = "Total07"
        Me.Total07.Size = New System.Drawing.Size(100, 23)
        Me.Total07.TabIndex = 33
        '
        'Currency08
        '
        Me.Currency08.Location = New System.Drawing.Point(10, 206)
        Me.Currency08.Name = "Currency08"
        Me.Currency08.Size = New System.Drawing.Size(80, 23)
        Me.Currency08.TabIndex = 34
        '
        'Qty08
        '
        Me.Qty08.Location = New System.Drawing.Point(100, 206)
        Me.Qty08.Name = "Qty08"
        Me.Qty08.Size = New System.Drawing.Size(60, 23)
        Me.Qty08.TabIndex = 35
        '
        'Total08
        '
        Me.Total08.Location = New System.Drawing.Point(170, 206)
        Me.Total08.Name = "Total08"
        Me.Total08.Size = New System.Drawing.Size(100, 23)
        Me.Total08.TabIndex = 36
        '
        'Currency09
        '
        Me.Currency09.Location = New System.Drawing.Point(10, 234)
        Me.Currency09.Name = "Currency09"
        Me.Currency09.Size = New System.Drawing.Size(80, 23)
        Me.Currency09.TabIndex = 37
        '
        'Qty09
        '
        Me.Qty09.Location = New System.Drawing.Point(100, 234)
        Me.Qty09.Name = "Qty09"
        Me.Qty09.Size = New System.Drawing.Size(60, 23)
        Me.Qty09.TabIndex = 38
        '
        'Total09
        '
        Me.Total09.Location = New System.Drawing.Point(170, 234)
        Me.Total09.Name = "Total09"
        Me.Total09.Size = New System.Drawing.Size(100, 23)
        Me.Total09.TabIndex = 39
        '
        'Currency10
        '
        Me.Currency10.Location = New System.Drawing.Point(10, 262)
        Me.Currency10.Name = "Currency10"
        Me.Currency10.Size = New System.Drawing.Size(80, 23)
        Me.Currency10.TabIndex = 40
        '
        'Qty10
        '
        Me.Qty10.Location = New System.Drawing.Point(100, 262)
        Me.Qty10.Name = "Qty10"
        Me.Qty10.Size = New System.Drawing.Size(60, 23)
        Me.Qty10.TabIndex = 41
        '
        'Total10
        '
        Me.Total10.Location = New System.Drawing.Point(170, 262)
        Me.Total10.Name = "Total10"
        Me.Total10.Size = New System.Drawing.Size(100, 23)
        Me.Total10.TabIndex = 42
        '
        'Currency11
        '
        Me.Currency11.Location = New System.Drawing.Point(10, 290)
        Me.Currency11.Name = "Currency11"
        Me.Currency11.Size = New System.Drawing.Size(80, 23)
        Me.Currency11.TabIndex = 43
        '
        'Qty11
        '
        Me.Qty11.Location = New System.Drawing.Point(100, 290)
        Me.Qty11.Name = "Qty11"
        Me.Qty11.Size = New System.Drawing.Size(60, 23)
        Me.Qty11.TabIndex = 44
        '
        'Total11
        '
        Me.Total11.Location = New System.Drawing.Point(170, 290)
        Me.Total11.Name = "Total11"
        Me.Total11.Size = New System.Drawing.Size(100, 23)
        Me.Total11.TabIndex = 45
        '
        'Currency12
        '
        Me.Currency12.Location = New System.Drawing.Point(10, 318)
        Me.Currency12.Name = "Currency12"
        Me.Currency12.Size = New System.Drawing.Size(80, 23)
        Me.Currency12.TabIndex = 46
        '
        'Qty12
        '
        Me.Qty12.Location = New System.Drawing.Point(100, 318)
        Me.Qty12.Name = "Qty12"
        Me.Qty12.Size = New System.Drawing.Size(60, 23)
        Me.Qty12.TabIndex = 47
        '
        'Total12
        '
        Me.Total12.Location = New System.Drawing.Point(170, 318)
        Me.Total12.Name = "Total12"
        Me.Total12.Size = New System.Drawing.Size(100, 23)
        Me.Total12.TabIndex = 48
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 346)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 23)
        Me.Label13.TabIndex = 49
        Me.Label13.Text = "Others"
        '
        'Total13
        '
        Me.Total13.Location = New System.Drawing.Point(170, 346)
        Me.Total13.Name = "Total13"
        Me.Total13.Size = New System.Drawing.Size(100, 23)
        Me.Total13.TabIndex = 50
        '
        'Total
        '
        Me.Total.Location = New System.Drawing.Point(170, 374)
        Me.Total.Name = "Total"
        Me.Total.Size = New System.Drawing.Size(100, 23)
        Me.Total.TabIndex = 51
        '
        'Openradio
        '
        Me.Openradio.Location = New System.Drawing.Point(300, 10)
        Me.Openradio.Name = "Openradio"
        Me.Openradio.Size = New System.Drawing.Size(100, 23)
        Me.Openradio.TabIndex = 52
        Me.Openradio.Text = "Opening"
        '
        'CloseRadio
        '
        Me.CloseRadio.Location = New System.Drawing.Point(410, 10)
        Me.CloseRadio.Name = "CloseRadio"
        Me.CloseRadio.Size = New System.Drawing.Size(100, 23)
        Me.CloseRadio.TabIndex = 53
        Me.CloseRadio.Text = "Closing"
        '
        'ZOpeningCashTextBox
        '
        Me.ZOpeningCashTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZOpeningCash", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZOpeningCashTextBox.Location = New System.Drawing.Point(300, 40)
        Me.ZOpeningCashTextBox.Name = "ZOpeningCashTextBox"
        Me.ZOpeningCashTextBox.Size = New System.Drawing.Size(120, 23)
        Me.ZOpeningCashTextBox.TabIndex = 54
        '
        'ZOpeningBankTextBox
        '
        Me.ZOpeningBankTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZOpeningBank", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZOpeningBankTextBox.Location = New System.Drawing.Point(430, 40)
        Me.ZOpeningBankTextBox.Name = "ZOpeningBankTextBox"
        Me.ZOpeningBankTextBox.Size = New System.Drawing.Size(120, 23)
        Me.ZOpeningBankTextBox.TabIndex = 55
        '
        'ZOpeningTimeTextBox
        '
        Me.ZOpeningTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZOpeningTime", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZOpeningTimeTextBox.Location = New System.Drawing.Point(560, 40)
        Me.ZOpeningTimeTextBox.Name = "ZOpeningTimeTextBox"
        Me.ZOpeningTimeTextBox.Size = New System.Drawing.Size(160, 23)
        Me.ZOpeningTimeTextBox.TabIndex = 56
        '
        'ZOpeningSaveLabel1
        '
        Me.ZOpeningSaveLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZOpeningSave", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZOpeningSaveLabel1.Location = New System.Drawing.Point(730, 40)
        Me.ZOpeningSaveLabel1.Name = "ZOpeningSaveLabel1"
        Me.ZOpeningSaveLabel1.Size = New System.Drawing.Size(60, 23)
        Me.ZOpeningSaveLabel1.TabIndex = 57
        '
        'ZClosingCashTextBox
        '
        Me.ZClosingCashTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZClosingCash", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZClosingCashTextBox.Location = New System.Drawing.Point(300, 70)
        Me.ZClosingCashTextBox.Name = "ZClosingCashTextBox"
        Me.ZClosingCashTextBox.Size = New System.Drawing.Size(120, 23)
        Me.ZClosingCashTextBox.TabIndex = 58
        '
        'ZClosingBankTextBox
        '
        Me.ZClosingBankTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZClosingBank", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZClosingBankTextBox.Location = New System.Drawing.Point(430, 70)
        Me.ZClosingBankTextBox.Name = "ZClosingBankTextBox"
        Me.ZClosingBankTextBox.Size = New System.Drawing.Size(120, 23)
        Me.ZClosingBankTextBox.TabIndex = 59
        '
        'ZClosingTimeTextBox
        '
        Me.ZClosingTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZClosingTime", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZClosingTimeTextBox.Location = New System.Drawing.Point(560, 70)
        Me.ZClosingTimeTextBox.Name = "ZClosingTimeTextBox"
        Me.ZClosingTimeTextBox.Size = New System.Drawing.Size(160, 23)
        Me.ZClosingTimeTextBox.TabIndex = 60
        '
        'ZClosingSaveLabel1
        '
        Me.ZClosingSaveLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZClosingSave", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZClosingSaveLabel1.Location = New System.Drawing.Point(730, 70)
        Me.ZClosingSaveLabel1.Name = "ZClosingSaveLabel1"
        Me.ZClosingSaveLabel1.Size = New System.Drawing.Size(60, 23)
        Me.ZClosingSaveLabel1.TabIndex = 61
        '
        'startdatepicker
        '
        Me.startdatepicker.Location = New System.Drawing.Point(300, 100)
        Me.startdatepicker.Name = "startdatepicker"
        Me.startdatepicker.Size = New System.Drawing.Size(120, 23)
        Me.startdatepicker.TabIndex = 62
        Me.startdatepicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        '
        'starttimepicker
        '
        Me.starttimepicker.Location = New System.Drawing.Point(430, 100)
        Me.starttimepicker.Name = "starttimepicker"
        Me.starttimepicker.Size = New System.Drawing.Size(120, 23)
        Me.starttimepicker.TabIndex = 63
        Me.starttimepicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        '
        'ZClosingdateDateTimePicker
        '
        Me.ZClosingdateDateTimePicker.Location = New System.Drawing.Point(560, 100)
        Me.ZClosingdateDateTimePicker.Name = "ZClosingdateDateTimePicker"
        Me.ZClosingdateDateTimePicker.Size = New System.Drawing.Size(160, 23)
        Me.ZClosingdateDateTimePicker.TabIndex = 64
        Me.ZClosingdateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        '
        'doneBtn
        '
        Me.doneBtn.Location = New System.Drawing.Point(300, 140)
        Me.doneBtn.Name = "doneBtn"
        Me.doneBtn.Size = New System.Drawing.Size(150, 40)
        Me.doneBtn.TabIndex = 65
        Me.doneBtn.Text = "DONE"
        Me.doneBtn.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ZUserLabel1)
        Me.TabPage3.Controls.Add(Me.ZShiftLabel1)
        Me.TabPage3.Controls.Add(Me.ZBranchLabel1)
        Me.TabPage3.Controls.Add(Me.ZOpeningTimeLabel1)
        Me.TabPage3.Controls.Add(Me.ZClosingTimeLabel1)
        Me.TabPage3.Controls.Add(Me.ZOpeningCashLabel2)
        Me.TabPage3.Controls.Add(Me.ZCashSalesLabel1)
        Me.TabPage3.Controls.Add(Me.ZCashReturnLabel1)
        Me.TabPage3.Controls.Add(Me.ZNetCashSalesLabel1)
        Me.TabPage3.Controls.Add(Me.ZNetCashLabel1)
        Me.TabPage3.Controls.Add(Me.ZOpeningBankLabel2)
        Me.TabPage3.Controls.Add(Me.ZBankSalesLabel1)
        Me.TabPage3.Controls.Add(Me.ZBankReturnLabel1)
        Me.TabPage3.Controls.Add(Me.ZNetBankSalesLabel1)
        Me.TabPage3.Controls.Add(Me.ZNetBankLabel1)
        Me.TabPage3.Controls.Add(Me.ZOpeningCashLabel4)
        Me.TabPage3.Controls.Add(Me.ZOpeningBankLabel4)
        Me.TabPage3.Controls.Add(Me.ZNetCashSalesLabel3)
        Me.TabPage3.Controls.Add(Me.ZNetBankSalesLabel3)
        Me.TabPage3.Controls.Add(Me.ZCollectionSysLabel1)
        Me.TabPage3.Controls.Add(Me.ZClosingCashLabel2)
        Me.TabPage3.Controls.Add(Me.ZClosingBankLabel2)
        Me.TabPage3.Controls.Add(Me.ZCollectionCountedLabel1)
        Me.TabPage3.Controls.Add(Me.ZVariationsLabel1)
        Me.TabPage3.Controls.Add(Me.templates)
        Me.TabPage3.Controls.Add(Me.MoreTemplate)
        Me.TabPage3.Controls.Add(Me.pvtemplagridbtn)
        Me.TabPage3.Controls.Add(Me.PrintBtn)
        Me.TabPage3.Controls.Add(Me.SummaryBTN)
        Me.TabPage3.Controls.Add(Me.generatedatpicker)
        Me.TabPage3.Controls.Add(Me.reportgeneratedtime)
        Me.TabPage3.Controls.Add(Me.TransactionSingleTBLDataGridView)
        Me.TabPage3.Controls.Add(Me.DataGridView1)
        Me.TabPage3.Controls.Add(Me.MOPSummaryDataGridView)
        Me.TabPage3.Controls.Add(Me.MOPBankSummaryDataGridView)
        Me.TabPage3.Controls.Add(Me.MOPCreditSummaryDataGridView)
        Me.TabPage3.Controls.Add(Me.MOPEmployeeSummaryDataGridView)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Z-Report"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ZUserLabel1
        '
        Me.ZUserLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZUser", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZUserLabel1.Location = New System.Drawing.Point(10, 10)
        Me.ZUserLabel1.Name = "ZUserLabel1"
        Me.ZUserLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZUserLabel1.TabIndex = 66
        '
        'ZShiftLabel1
        '
        Me.ZShiftLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZShift", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZShiftLabel1.Location = New System.Drawing.Point(10, 34)
        Me.ZShiftLabel1.Name = "ZShiftLabel1"
        Me.ZShiftLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZShiftLabel1.TabIndex = 67
        '
        'ZBranchLabel1
        '
        Me.ZBranchLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZBranch", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZBranchLabel1.Location = New System.Drawing.Point(10, 58)
        Me.ZBranchLabel1.Name = "ZBranchLabel1"
        Me.ZBranchLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZBranchLabel1.TabIndex = 68
        '
        'ZOpeningTimeLabel1
        '
        Me.ZOpeningTimeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZOpeningTime", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZOpeningTimeLabel1.Location = New System.Drawing.Point(10, 82)
        Me.ZOpeningTimeLabel1.Name = "ZOpeningTimeLabel1"
        Me.ZOpeningTimeLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZOpeningTimeLabel1.TabIndex = 69
        '
        'ZClosingTimeLabel1
        '
        Me.ZClosingTimeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZClosingTime", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZClosingTimeLabel1.Location = New System.Drawing.Point(10, 106)
        Me.ZClosingTimeLabel1.Name = "ZClosingTimeLabel1"
        Me.ZClosingTimeLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZClosingTimeLabel1.TabIndex = 70
        '
        'ZOpeningCashLabel2
        '
        Me.ZOpeningCashLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZOpeningCash", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZOpeningCashLabel2.Location = New System.Drawing.Point(10, 130)
        Me.ZOpeningCashLabel2.Name = "ZOpeningCashLabel2"
        Me.ZOpeningCashLabel2.Size = New System.Drawing.Size(150, 23)
        Me.ZOpeningCashLabel2.TabIndex = 71
        '
        'ZCashSalesLabel1
        '
        Me.ZCashSalesLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZCashSales", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZCashSalesLabel1.Location = New System.Drawing.Point(10, 154)
        Me.ZCashSalesLabel1.Name = "ZCashSalesLabel1"
        Me.ZCashSalesLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZCashSalesLabel1.TabIndex = 72
        '
        'ZCashReturnLabel1
        '
        Me.ZCashReturnLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZCashReturn", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZCashReturnLabel1.Location = New System.Drawing.Point(10, 178)
        Me.ZCashReturnLabel1.Name = "ZCashReturnLabel1"
        Me.ZCashReturnLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZCashReturnLabel1.TabIndex = 73
        '
        'ZNetCashSalesLabel1
        '
        Me.ZNetCashSalesLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZNetCashSales", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZNetCashSalesLabel1.Location = New System.Drawing.Point(10, 202)
        Me.ZNetCashSalesLabel1.Name = "ZNetCashSalesLabel1"
        Me.ZNetCashSalesLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZNetCashSalesLabel1.TabIndex = 74
        '
        'ZNetCashLabel1
        '
        Me.ZNetCashLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZNetCash", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZNetCashLabel1.Location = New System.Drawing.Point(10, 226)
        Me.ZNetCashLabel1.Name = "ZNetCashLabel1"
        Me.ZNetCashLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZNetCashLabel1.TabIndex = 75
        '
        'ZOpeningBankLabel2
        '
        Me.ZOpeningBankLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZOpeningBank", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZOpeningBankLabel2.Location = New System.Drawing.Point(10, 250)
        Me.ZOpeningBankLabel2.Name = "ZOpeningBankLabel2"
        Me.ZOpeningBankLabel2.Size = New System.Drawing.Size(150, 23)
        Me.ZOpeningBankLabel2.TabIndex = 76
        '
        'ZBankSalesLabel1
        '
        Me.ZBankSalesLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZBankSales", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZBankSalesLabel1.Location = New System.Drawing.Point(10, 274)
        Me.ZBankSalesLabel1.Name = "ZBankSalesLabel1"
        Me.ZBankSalesLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZBankSalesLabel1.TabIndex = 77
        '
        'ZBankReturnLabel1
        '
        Me.ZBankReturnLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZBankReturn", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZBankReturnLabel1.Location = New System.Drawing.Point(170, 10)
        Me.ZBankReturnLabel1.Name = "ZBankReturnLabel1"
        Me.ZBankReturnLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZBankReturnLabel1.TabIndex = 78
        '
        'ZNetBankSalesLabel1
        '
        Me.ZNetBankSalesLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZNetBankSales", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZNetBankSalesLabel1.Location = New System.Drawing.Point(170, 34)
        Me.ZNetBankSalesLabel1.Name = "ZNetBankSalesLabel1"
        Me.ZNetBankSalesLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZNetBankSalesLabel1.TabIndex = 79
        '
        'ZNetBankLabel1
        '
        Me.ZNetBankLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZNetBank", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZNetBankLabel1.Location = New System.Drawing.Point(170, 58)
        Me.ZNetBankLabel1.Name = "ZNetBankLabel1"
        Me.ZNetBankLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZNetBankLabel1.TabIndex = 80
        '
        'ZOpeningCashLabel4
        '
        Me.ZOpeningCashLabel4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZOpeningCash", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZOpeningCashLabel4.Location = New System.Drawing.Point(170, 82)
        Me.ZOpeningCashLabel4.Name = "ZOpeningCashLabel4"
        Me.ZOpeningCashLabel4.Size = New System.Drawing.Size(150, 23)
        Me.ZOpeningCashLabel4.TabIndex = 81
        '
        'ZOpeningBankLabel4
        '
        Me.ZOpeningBankLabel4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZOpeningBank", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZOpeningBankLabel4.Location = New System.Drawing.Point(170, 106)
        Me.ZOpeningBankLabel4.Name = "ZOpeningBankLabel4"
        Me.ZOpeningBankLabel4.Size = New System.Drawing.Size(150, 23)
        Me.ZOpeningBankLabel4.TabIndex = 82
        '
        'ZNetCashSalesLabel3
        '
        Me.ZNetCashSalesLabel3.Location = New System.Drawing.Point(170, 130)
        Me.ZNetCashSalesLabel3.Name = "ZNetCashSalesLabel3"
        Me.ZNetCashSalesLabel3.Size = New System.Drawing.Size(150, 23)
        Me.ZNetCashSalesLabel3.TabIndex = 83
        '
        'ZNetBankSalesLabel3
        '
        Me.ZNetBankSalesLabel3.Location = New System.Drawing.Point(170, 154)
        Me.ZNetBankSalesLabel3.Name = "ZNetBankSalesLabel3"
        Me.ZNetBankSalesLabel3.Size = New System.Drawing.Size(150, 23)
        Me.ZNetBankSalesLabel3.TabIndex = 84
        '
        'ZCollectionSysLabel1
        '
        Me.ZCollectionSysLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZCollectionSys", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZCollectionSysLabel1.Location = New System.Drawing.Point(170, 178)
        Me.ZCollectionSysLabel1.Name = "ZCollectionSysLabel1"
        Me.ZCollectionSysLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZCollectionSysLabel1.TabIndex = 85
        '
        'ZClosingCashLabel2
        '
        Me.ZClosingCashLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZClosingCash", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZClosingCashLabel2.Location = New System.Drawing.Point(170, 202)
        Me.ZClosingCashLabel2.Name = "ZClosingCashLabel2"
        Me.ZClosingCashLabel2.Size = New System.Drawing.Size(150, 23)
        Me.ZClosingCashLabel2.TabIndex = 86
        '
        'ZClosingBankLabel2
        '
        Me.ZClosingBankLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZClosingBank", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZClosingBankLabel2.Location = New System.Drawing.Point(170, 226)
        Me.ZClosingBankLabel2.Name = "ZClosingBankLabel2"
        Me.ZClosingBankLabel2.Size = New System.Drawing.Size(150, 23)
        Me.ZClosingBankLabel2.TabIndex = 87
        '
        'ZCollectionCountedLabel1
        '
        Me.ZCollectionCountedLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZCollectionCounted", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZCollectionCountedLabel1.Location = New System.Drawing.Point(170, 250)
        Me.ZCollectionCountedLabel1.Name = "ZCollectionCountedLabel1"
        Me.ZCollectionCountedLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZCollectionCountedLabel1.TabIndex = 88
        '
        'ZVariationsLabel1
        '
        Me.ZVariationsLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZPOSReportBindingSource, "ZVariations", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ZVariationsLabel1.Location = New System.Drawing.Point(170, 274)
        Me.ZVariationsLabel1.Name = "ZVariationsLabel1"
        Me.ZVariationsLabel1.Size = New System.Drawing.Size(150, 23)
        Me.ZVariationsLabel1.TabIndex = 89
        '
        'templates
        '
        Me.templates.Location = New System.Drawing.Point(330, 10)
        Me.templates.Name = "templates"
        Me.templates.Size = New System.Drawing.Size(200, 23)
        Me.templates.TabIndex = 90
        '
        'MoreTemplate
        '
        Me.MoreTemplate.Location = New System.Drawing.Point(540, 10)
        Me.MoreTemplate.Name = "MoreTemplate"
        Me.MoreTemplate.Size = New System.Drawing.Size(60, 23)
        Me.MoreTemplate.TabIndex = 91
        Me.MoreTemplate.Text = "More"
        '
        'pvtemplagridbtn
        '
        Me.pvtemplagridbtn.Location = New System.Drawing.Point(610, 10)
        Me.pvtemplagridbtn.Name = "pvtemplagridbtn"
        Me.pvtemplagridbtn.Size = New System.Drawing.Size(80, 23)
        Me.pvtemplagridbtn.TabIndex = 92
        Me.pvtemplagridbtn.Text = "SHOW"
        Me.pvtemplagridbtn.UseVisualStyleBackColor = False
        '
        'PrintBtn
        '
        Me.PrintBtn.Location = New System.Drawing.Point(700, 10)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(80, 23)
        Me.PrintBtn.TabIndex = 93
        Me.PrintBtn.Text = "PRINT"
        Me.PrintBtn.UseVisualStyleBackColor = False
        '
        'SummaryBTN
        '
        Me.SummaryBTN.Location = New System.Drawing.Point(790, 10)
        Me.SummaryBTN.Name = "SummaryBTN"
        Me.SummaryBTN.Size = New System.Drawing.Size(90, 23)
        Me.SummaryBTN.TabIndex = 94
        Me.SummaryBTN.Text = "SUMMARY"
        Me.SummaryBTN.UseVisualStyleBackColor = False
        '
        'generatedatpicker
        '
        Me.generatedatpicker.Location = New System.Drawing.Point(330, 40)
        Me.generatedatpicker.Name = "generatedatpicker"
        Me.generatedatpicker.Size = New System.Drawing.Size(120, 23)
        Me.generatedatpicker.TabIndex = 95
        Me.generatedatpicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        '
        'reportgeneratedtime
        '
        Me.reportgeneratedtime.Location = New System.Drawing.Point(460, 40)
        Me.reportgeneratedtime.Name = "reportgeneratedtime"
        Me.reportgeneratedtime.Size = New System.Drawing.Size(120, 23)
        Me.reportgeneratedtime.TabIndex = 96
        Me.reportgeneratedtime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.ReportViewer1)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Print"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'ZPOSReportDataGridView
        '
        Me.ZPOSReportDataGridView.AllowUserToAddRows = False
        Me.ZPOSReportDataGridView.AutoGenerateColumns = False
        Me.ZPOSReportDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ZPOSReportDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.ZBranch})
        Me.ZPOSReportDataGridView.DataSource = Me.ZPOSReportBindingSource
        Me.ZPOSReportDataGridView.Location = New System.Drawing.Point(10, 200)
        Me.ZPOSReportDataGridView.Name = "ZPOSReportDataGridView"
        Me.ZPOSReportDataGridView.Size = New System.Drawing.Size(320, 150)
        Me.ZPOSReportDataGridView.TabIndex = 97
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Zdate"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Zdate"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ZUser"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ZUser"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ZShift"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ZShift"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'ZBranch
        '
        Me.ZBranch.DataPropertyName = "ZBranch"
        Me.ZBranch.HeaderText = "ZBranch"
        Me.ZBranch.Name = "ZBranch"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63})
        Me.DataGridView3.DataSource = Me.ZPOSReportBindingSource1
        Me.DataGridView3.Location = New System.Drawing.Point(340, 200)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(320, 150)
        Me.DataGridView3.TabIndex = 98
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Zdate"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Zdate"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "ZShift"
        Me.DataGridViewTextBoxColumn61.HeaderText = "ZShift"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "ZOpeningSave"
        Me.DataGridViewTextBoxColumn62.HeaderText = "ZOpeningSave"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "ZClosingSave"
        Me.DataGridViewTextBoxColumn63.HeaderText = "ZClosingSave"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53})
        Me.DataGridView2.DataSource = Me.TransactionSingleTBLBindingSource2
        Me.DataGridView2.Location = New System.Drawing.Point(670, 200)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(320, 150)
        Me.DataGridView2.TabIndex = 99
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "MSDateTime"
        Me.DataGridViewTextBoxColumn50.HeaderText = "MSDateTime"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn51.HeaderText = "MSInvNo"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "MSModeOfPayment"
        Me.DataGridViewTextBoxColumn52.HeaderText = "MSModeOfPayment"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "MSNetTotal"
        Me.DataGridViewTextBoxColumn53.HeaderText = "MSNetTotal"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MSDateTime, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn34, Me.MSMOPCashAccount, Me.MSMOPBankAccount, Me.MSMOPCreditAccount})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(330, 80)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(320, 150)
        Me.TransactionSingleTBLDataGridView.TabIndex = 100
        '
        'MSDateTime
        '
        Me.MSDateTime.DataPropertyName = "MSDateTime"
        Me.MSDateTime.HeaderText = "MSDateTime"
        Me.MSDateTime.Name = "MSDateTime"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn7.HeaderText = "MSInvNo"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "MSModeOfPayment"
        Me.DataGridViewTextBoxColumn28.HeaderText = "MSModeOfPayment"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "MSNetTotal"
        Me.DataGridViewTextBoxColumn26.HeaderText = "MSNetTotal"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "MSMOPCashAmt"
        Me.DataGridViewTextBoxColumn30.HeaderText = "MSMOPCashAmt"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "MSMOPBankAmt"
        Me.DataGridViewTextBoxColumn32.HeaderText = "MSMOPBankAmt"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "MSMOPCreditAmt"
        Me.DataGridViewTextBoxColumn34.HeaderText = "MSMOPCreditAmt"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'MSMOPCashAccount
        '
        Me.MSMOPCashAccount.DataPropertyName = "MSMOPCashAccount"
        Me.MSMOPCashAccount.HeaderText = "MSMOPCashAccount"
        Me.MSMOPCashAccount.Name = "MSMOPCashAccount"
        '
        'MSMOPBankAccount
        '
        Me.MSMOPBankAccount.DataPropertyName = "MSMOPBankAccount"
        Me.MSMOPBankAccount.HeaderText = "MSMOPBankAccount"
        Me.MSMOPBankAccount.Name = "MSMOPBankAccount"
        '
        'MSMOPCreditAccount
        '
        Me.MSMOPCreditAccount.DataPropertyName = "MSMOPCreditAccount"
        Me.MSMOPCreditAccount.HeaderText = "MSMOPCreditAccount"
        Me.MSMOPCreditAccount.Name = "MSMOPCreditAccount"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49})
        Me.DataGridView1.DataSource = Me.TransactionSingleTBLBindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(330, 240)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(320, 150)
        Me.DataGridView1.TabIndex = 101
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MSDateTime"
        Me.DataGridViewTextBoxColumn1.HeaderText = "MSDateTime"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "MSInvNo"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "MSModeOfPayment"
        Me.DataGridViewTextBoxColumn6.HeaderText = "MSModeOfPayment"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MSNetTotal"
        Me.DataGridViewTextBoxColumn8.HeaderText = "MSNetTotal"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "MSMOPCashAmt"
        Me.DataGridViewTextBoxColumn9.HeaderText = "MSMOPCashAmt"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "MSMOPBankAmt"
        Me.DataGridViewTextBoxColumn10.HeaderText = "MSMOPBankAmt"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "MSMOPCreditAmt"
        Me.DataGridViewTextBoxColumn11.HeaderText = "MSMOPCreditAmt"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "MSMOPCashAccount"
        Me.DataGridViewTextBoxColumn47.HeaderText = "MSMOPCashAccount"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "MSMOPBankAccount"
        Me.DataGridViewTextBoxColumn48.HeaderText = "MSMOPBankAccount"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "MSMOPCreditAccount"
        Me.DataGridViewTextBoxColumn49.HeaderText = "MSMOPCreditAccount"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'MOPSummaryDataGridView
        '
        Me.MOPSummaryDataGridView.AllowUserToAddRows = False
        Me.MOPSummaryDataGridView.AutoGenerateColumns = False
        Me.MOPSummaryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MOPSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.MOPSalesRtn})
        Me.MOPSummaryDataGridView.DataSource = Me.MOPSummaryBindingSource
        Me.MOPSummaryDataGridView.Location = New System.Drawing.Point(10, 400)
        Me.MOPSummaryDataGridView.Name = "MOPSummaryDataGridView"
        Me.MOPSummaryDataGridView.Size = New System.Drawing.Size(320, 150)
        Me.MOPSummaryDataGridView.TabIndex = 102
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "MOPaccount"
        Me.DataGridViewTextBoxColumn96.HeaderText = "MOPaccount"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "MOPAmt"
        Me.DataGridViewTextBoxColumn97.HeaderText = "MOPAmt"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'MOPSalesRtn
        '
        Me.MOPSalesRtn.DataPropertyName = "MOPSalesRtn"
        Me.MOPSalesRtn.HeaderText = "MOPSalesRtn"
        Me.MOPSalesRtn.Name = "MOPSalesRtn"
        '
        'MOPBankSummaryDataGridView
        '
        Me.MOPBankSummaryDataGridView.AllowUserToAddRows = False
        Me.MOPBankSummaryDataGridView.AutoGenerateColumns = False
        Me.MOPBankSummaryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MOPBankSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100})
        Me.MOPBankSummaryDataGridView.DataSource = Me.MOPBankSummaryBindingSource
        Me.MOPBankSummaryDataGridView.Location = New System.Drawing.Point(340, 400)
        Me.MOPBankSummaryDataGridView.Name = "MOPBankSummaryDataGridView"
        Me.MOPBankSummaryDataGridView.Size = New System.Drawing.Size(320, 150)
        Me.MOPBankSummaryDataGridView.TabIndex = 103
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "MOPBankaccount"
        Me.DataGridViewTextBoxColumn98.HeaderText = "MOPBankaccount"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "MOPBankSalesAmt"
        Me.DataGridViewTextBoxColumn99.HeaderText = "MOPBankSalesAmt"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "MOPBankSalesReturnAmt"
        Me.DataGridViewTextBoxColumn100.HeaderText = "MOPBankSalesReturnAmt"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        '
        'MOPCreditSummaryDataGridView
        '
        Me.MOPCreditSummaryDataGridView.AllowUserToAddRows = False
        Me.MOPCreditSummaryDataGridView.AutoGenerateColumns = False
        Me.MOPCreditSummaryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MOPCreditSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105})
        Me.MOPCreditSummaryDataGridView.DataSource = Me.MOPCreditSummaryBindingSource
        Me.MOPCreditSummaryDataGridView.Location = New System.Drawing.Point(670, 400)
        Me.MOPCreditSummaryDataGridView.Name = "MOPCreditSummaryDataGridView"
        Me.MOPCreditSummaryDataGridView.Size = New System.Drawing.Size(320, 150)
        Me.MOPCreditSummaryDataGridView.TabIndex = 104
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "MOPCreditaccount"
        Me.DataGridViewTextBoxColumn103.HeaderText = "MOPCreditaccount"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "MOPCreditSalesAmt"
        Me.DataGridViewTextBoxColumn104.HeaderText = "MOPCreditSalesAmt"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "MOPCreditSalesReturnAmt"
        Me.DataGridViewTextBoxColumn105.HeaderText = "MOPCreditSalesReturnAmt"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        '
        'MOPEmployeeSummaryDataGridView
        '
        Me.MOPEmployeeSummaryDataGridView.AllowUserToAddRows = False
        Me.MOPEmployeeSummaryDataGridView.AutoGenerateColumns = False
        Me.MOPEmployeeSummaryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MOPEmployeeSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110})
        Me.MOPEmployeeSummaryDataGridView.DataSource = Me.MOPEmployeeSummaryBindingSource
        Me.MOPEmployeeSummaryDataGridView.Location = New System.Drawing.Point(1000, 400)
        Me.MOPEmployeeSummaryDataGridView.Name = "MOPEmployeeSummaryDataGridView"
        Me.MOPEmployeeSummaryDataGridView.Size = New System.Drawing.Size(320, 150)
        Me.MOPEmployeeSummaryDataGridView.TabIndex = 105
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "MOPEmployeeaccount"
        Me.DataGridViewTextBoxColumn108.HeaderText = "MOPEmployeeaccount"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "MOPEmployeeSalesAmt"
        Me.DataGridViewTextBoxColumn109.HeaderText = "MOPEmployeeSalesAmt"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "MOPEmployeeSalesReturnAmt"
        Me.DataGridViewTextBoxColumn110.HeaderText = "MOPEmployeeSalesReturnAmt"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Name = "ReportViewer1"
        '
        'CloseBtn
        '
        Me.CloseBtn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(1000, 40)
        Me.CloseBtn.TabIndex = 106
        Me.CloseBtn.Text = "CLOSE"
        Me.CloseBtn.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReDesignTemplateToolStripMenuItem, Me.CopyTemplateToolStripMenuItem, Me.DeleteTemplateToolStripMenuItem, Me.RefreshTemplateToolStripMenuItem, Me.DownloadTemplatesToolStripMenuItem, Me.ImportTemplateToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'ReDesignTemplateToolStripMenuItem
        '
        Me.ReDesignTemplateToolStripMenuItem.Name = "ReDesignTemplateToolStripMenuItem"
        Me.ReDesignTemplateToolStripMenuItem.Text = "Re-Design Template"
        '
        'CopyTemplateToolStripMenuItem
        '
        Me.CopyTemplateToolStripMenuItem.Name = "CopyTemplateToolStripMenuItem"
        Me.CopyTemplateToolStripMenuItem.Text = "Copy Template"
        '
        'DeleteTemplateToolStripMenuItem
        '
        Me.DeleteTemplateToolStripMenuItem.Name = "DeleteTemplateToolStripMenuItem"
        Me.DeleteTemplateToolStripMenuItem.Text = "Delete Template"
        '
        'RefreshTemplateToolStripMenuItem
        '
        Me.RefreshTemplateToolStripMenuItem.Name = "RefreshTemplateToolStripMenuItem"
        Me.RefreshTemplateToolStripMenuItem.Text = "Refresh Template"
        '
        'DownloadTemplatesToolStripMenuItem
        '
        Me.DownloadTemplatesToolStripMenuItem.Name = "DownloadTemplatesToolStripMenuItem"
        Me.DownloadTemplatesToolStripMenuItem.Text = "Download Templates"
        '
        'ImportTemplateToolStripMenuItem
        '
        Me.ImportTemplateToolStripMenuItem.Name = "ImportTemplateToolStripMenuItem"
        Me.ImportTemplateToolStripMenuItem.Text = "Import Template"
        '
        'ZReportPOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 650)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.CloseBtn)
        Me.Name = "ZReportPOS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Z-Report"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserAcc2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZPOSReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZPOSReportBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTittleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPBankSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPCreditSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPEmployeeSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZPOSReportDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPBankSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPCreditSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MOPEmployeeSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
