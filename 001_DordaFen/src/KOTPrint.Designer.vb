<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KOTPrint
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KOTPrint))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Me.TransactionsTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.TransactionsTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TransactionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherNumberTxt = New System.Windows.Forms.TextBox()
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.SectionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter()
        Me.SearchBtn = New System.Windows.Forms.Button()
        Me.FillByMVoucherNameMInvNoMBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MVoucherNameToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MVoucherNameToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MInvNoToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MInvNoToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMVoucherNameMInvNoMBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SectionSearch1 = New System.Windows.Forms.Button()
        Me.Section1 = New System.Windows.Forms.ComboBox()
        Me.Section1Printer = New System.Windows.Forms.ComboBox()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Preview = New System.Windows.Forms.PrintPreviewDialog()
        Me.Print = New System.Windows.Forms.PrintDialog()
        Me.PrintSection1 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Timepicker = New System.Windows.Forms.DateTimePicker()
        Me.FontDialogBold = New System.Windows.Forms.FontDialog()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.TransactionsTBLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintSection2 = New System.Windows.Forms.Button()
        Me.Section2Printer = New System.Windows.Forms.ComboBox()
        Me.Section2 = New System.Windows.Forms.ComboBox()
        Me.SectionsTBLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectionSearch2 = New System.Windows.Forms.Button()
        Me.SectionGrid2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.TransactionsTBLBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintSection3 = New System.Windows.Forms.Button()
        Me.Section3Printer = New System.Windows.Forms.ComboBox()
        Me.Section3 = New System.Windows.Forms.ComboBox()
        Me.SectionsTBLBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectionSearch3 = New System.Windows.Forms.Button()
        Me.SectionGrid3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintDialog3 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.TransactionsTBLBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintSection4 = New System.Windows.Forms.Button()
        Me.Section4Printer = New System.Windows.Forms.ComboBox()
        Me.Section4 = New System.Windows.Forms.ComboBox()
        Me.SectionsTBLBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectionSearch4 = New System.Windows.Forms.Button()
        Me.SectionGrid4 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintDocument4 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog4 = New System.Windows.Forms.PrintDialog()
        Me.SectionChk1 = New System.Windows.Forms.CheckBox()
        Me.SectionChk3 = New System.Windows.Forms.CheckBox()
        Me.SectionChk2 = New System.Windows.Forms.CheckBox()
        Me.SectionChk4 = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.VcNameTxt = New System.Windows.Forms.TextBox()
        Me.BillRefer = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionsTBLBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.MUserTextBox = New System.Windows.Forms.TextBox()
        Me.MEmployeeTextBox = New System.Windows.Forms.TextBox()
        Me.MOrderTypeTextBox = New System.Windows.Forms.TextBox()
        Me.MSOrderRefTextBox = New System.Windows.Forms.TextBox()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        CType(Me.TransactionsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransactionsTBLBindingNavigator.SuspendLayout()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.SuspendLayout()
        CType(Me.TransactionsTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionsTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionsTBLBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionsTBLBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TransactionsTBLBindingNavigator
        '
        Me.TransactionsTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TransactionsTBLBindingNavigator.BindingSource = Me.TransactionsTBLBindingSource
        Me.TransactionsTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TransactionsTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TransactionsTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TransactionsTBLBindingNavigatorSaveItem})
        Me.TransactionsTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TransactionsTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TransactionsTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TransactionsTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TransactionsTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TransactionsTBLBindingNavigator.Name = "TransactionsTBLBindingNavigator"
        Me.TransactionsTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TransactionsTBLBindingNavigator.Size = New System.Drawing.Size(1048, 25)
        Me.TransactionsTBLBindingNavigator.TabIndex = 0
        Me.TransactionsTBLBindingNavigator.Text = "BindingNavigator1"
        Me.TransactionsTBLBindingNavigator.Visible = False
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
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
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
        'TransactionsTBLBindingNavigatorSaveItem
        '
        Me.TransactionsTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TransactionsTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("TransactionsTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TransactionsTBLBindingNavigatorSaveItem.Name = "TransactionsTBLBindingNavigatorSaveItem"
        Me.TransactionsTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TransactionsTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TransactionsTBLDataGridView
        '
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn16})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(377, 133)
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.ReadOnly = True
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(355, 82)
        Me.TransactionsTBLDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "MQty"
        DataGridViewCellStyle7.Format = "n2"
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn30.HeaderText = "MQty"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = 60
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "MItemName"
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn16.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 220
        '
        'VoucherNumberTxt
        '
        Me.VoucherNumberTxt.Enabled = False
        Me.VoucherNumberTxt.Location = New System.Drawing.Point(430, 69)
        Me.VoucherNumberTxt.Name = "VoucherNumberTxt"
        Me.VoucherNumberTxt.Size = New System.Drawing.Size(102, 20)
        Me.VoucherNumberTxt.TabIndex = 2
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Me.TransactionsTBLTableAdapter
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
        'SectionsTBLBindingSource
        '
        Me.SectionsTBLBindingSource.DataMember = "SectionsTBL"
        Me.SectionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'SectionsTBLTableAdapter
        '
        Me.SectionsTBLTableAdapter.ClearBeforeFill = True
        '
        'SearchBtn
        '
        Me.SearchBtn.Location = New System.Drawing.Point(430, 95)
        Me.SearchBtn.Name = "SearchBtn"
        Me.SearchBtn.Size = New System.Drawing.Size(75, 20)
        Me.SearchBtn.TabIndex = 14
        Me.SearchBtn.Text = "Button1"
        Me.SearchBtn.UseVisualStyleBackColor = True
        '
        'FillByMVoucherNameMInvNoMBranchToolStrip
        '
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MVoucherNameToolStripLabel1, Me.MVoucherNameToolStripTextBox1, Me.MInvNoToolStripLabel1, Me.MInvNoToolStripTextBox1, Me.MBranchToolStripLabel1, Me.MBranchToolStripTextBox1, Me.FillByMVoucherNameMInvNoMBranchToolStripButton})
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.Name = "FillByMVoucherNameMInvNoMBranchToolStrip"
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.Size = New System.Drawing.Size(1048, 25)
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.TabIndex = 15
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.Text = "FillByMVoucherNameMInvNoMBranchToolStrip"
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.Visible = False
        '
        'MVoucherNameToolStripLabel1
        '
        Me.MVoucherNameToolStripLabel1.Name = "MVoucherNameToolStripLabel1"
        Me.MVoucherNameToolStripLabel1.Size = New System.Drawing.Size(96, 22)
        Me.MVoucherNameToolStripLabel1.Text = "MVoucherName:"
        '
        'MVoucherNameToolStripTextBox1
        '
        Me.MVoucherNameToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MVoucherNameToolStripTextBox1.Name = "MVoucherNameToolStripTextBox1"
        Me.MVoucherNameToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'MInvNoToolStripLabel1
        '
        Me.MInvNoToolStripLabel1.Name = "MInvNoToolStripLabel1"
        Me.MInvNoToolStripLabel1.Size = New System.Drawing.Size(53, 22)
        Me.MInvNoToolStripLabel1.Text = "MInvNo:"
        '
        'MInvNoToolStripTextBox1
        '
        Me.MInvNoToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MInvNoToolStripTextBox1.Name = "MInvNoToolStripTextBox1"
        Me.MInvNoToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'MBranchToolStripLabel1
        '
        Me.MBranchToolStripLabel1.Name = "MBranchToolStripLabel1"
        Me.MBranchToolStripLabel1.Size = New System.Drawing.Size(58, 22)
        Me.MBranchToolStripLabel1.Text = "MBranch:"
        '
        'MBranchToolStripTextBox1
        '
        Me.MBranchToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MBranchToolStripTextBox1.Name = "MBranchToolStripTextBox1"
        Me.MBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMVoucherNameMInvNoMBranchToolStripButton
        '
        Me.FillByMVoucherNameMInvNoMBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMVoucherNameMInvNoMBranchToolStripButton.Name = "FillByMVoucherNameMInvNoMBranchToolStripButton"
        Me.FillByMVoucherNameMInvNoMBranchToolStripButton.Size = New System.Drawing.Size(216, 22)
        Me.FillByMVoucherNameMInvNoMBranchToolStripButton.Text = "FillByMVoucherNameMInvNoMBranch"
        '
        'SectionSearch1
        '
        Me.SectionSearch1.Location = New System.Drawing.Point(713, 499)
        Me.SectionSearch1.Name = "SectionSearch1"
        Me.SectionSearch1.Size = New System.Drawing.Size(75, 20)
        Me.SectionSearch1.TabIndex = 16
        Me.SectionSearch1.Text = "Button1"
        Me.SectionSearch1.UseVisualStyleBackColor = True
        '
        'Section1
        '
        Me.Section1.DataSource = Me.SectionsTBLBindingSource
        Me.Section1.DisplayMember = "SectionName"
        Me.Section1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section1.FormattingEnabled = True
        Me.Section1.Location = New System.Drawing.Point(12, 33)
        Me.Section1.Name = "Section1"
        Me.Section1.Size = New System.Drawing.Size(260, 21)
        Me.Section1.TabIndex = 17
        Me.Section1.Visible = False
        '
        'Section1Printer
        '
        Me.Section1Printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section1Printer.FormattingEnabled = True
        Me.Section1Printer.Location = New System.Drawing.Point(12, 59)
        Me.Section1Printer.Name = "Section1Printer"
        Me.Section1Printer.Size = New System.Drawing.Size(260, 21)
        Me.Section1Printer.TabIndex = 385
        Me.Section1Printer.Visible = False
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        '
        'Preview
        '
        Me.Preview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.Preview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.Preview.ClientSize = New System.Drawing.Size(400, 300)
        Me.Preview.Enabled = True
        Me.Preview.Icon = CType(resources.GetObject("Preview.Icon"), System.Drawing.Icon)
        Me.Preview.Name = "PrintPreviewDialog1"
        Me.Preview.Visible = False
        '
        'Print
        '
        Me.Print.UseEXDialog = True
        '
        'PrintSection1
        '
        Me.PrintSection1.BackColor = System.Drawing.Color.Teal
        Me.PrintSection1.FlatAppearance.BorderSize = 0
        Me.PrintSection1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PrintSection1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PrintSection1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintSection1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintSection1.ForeColor = System.Drawing.Color.White
        Me.PrintSection1.Location = New System.Drawing.Point(570, 494)
        Me.PrintSection1.Name = "PrintSection1"
        Me.PrintSection1.Size = New System.Drawing.Size(120, 29)
        Me.PrintSection1.TabIndex = 388
        Me.PrintSection1.Text = "Test Print"
        Me.PrintSection1.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.TransactionsTBLBindingSource
        Me.ListBox1.DisplayMember = "MItemCode"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(738, 133)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 82)
        Me.ListBox1.TabIndex = 412
        '
        'Timepicker
        '
        Me.Timepicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.Timepicker.Location = New System.Drawing.Point(794, 15)
        Me.Timepicker.Name = "Timepicker"
        Me.Timepicker.Size = New System.Drawing.Size(124, 20)
        Me.Timepicker.TabIndex = 413
        '
        'FontDialogBold
        '
        Me.FontDialogBold.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn.FlatAppearance.BorderSize = 0
        Me.SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.Location = New System.Drawing.Point(12, 369)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(260, 29)
        Me.SaveBtn.TabIndex = 414
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'ListBox2
        '
        Me.ListBox2.DataSource = Me.TransactionsTBLBindingSource1
        Me.ListBox2.DisplayMember = "MItemCode"
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(738, 225)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(120, 69)
        Me.ListBox2.TabIndex = 420
        '
        'TransactionsTBLBindingSource1
        '
        Me.TransactionsTBLBindingSource1.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'PrintSection2
        '
        Me.PrintSection2.BackColor = System.Drawing.Color.Teal
        Me.PrintSection2.FlatAppearance.BorderSize = 0
        Me.PrintSection2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PrintSection2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PrintSection2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintSection2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintSection2.ForeColor = System.Drawing.Color.White
        Me.PrintSection2.Location = New System.Drawing.Point(570, 529)
        Me.PrintSection2.Name = "PrintSection2"
        Me.PrintSection2.Size = New System.Drawing.Size(120, 29)
        Me.PrintSection2.TabIndex = 419
        Me.PrintSection2.Text = "Test Print"
        Me.PrintSection2.UseVisualStyleBackColor = False
        '
        'Section2Printer
        '
        Me.Section2Printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section2Printer.FormattingEnabled = True
        Me.Section2Printer.Location = New System.Drawing.Point(12, 152)
        Me.Section2Printer.Name = "Section2Printer"
        Me.Section2Printer.Size = New System.Drawing.Size(260, 21)
        Me.Section2Printer.TabIndex = 418
        Me.Section2Printer.Visible = False
        '
        'Section2
        '
        Me.Section2.DataSource = Me.SectionsTBLBindingSource1
        Me.Section2.DisplayMember = "SectionName"
        Me.Section2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section2.FormattingEnabled = True
        Me.Section2.Location = New System.Drawing.Point(12, 126)
        Me.Section2.Name = "Section2"
        Me.Section2.Size = New System.Drawing.Size(260, 21)
        Me.Section2.TabIndex = 417
        Me.Section2.Visible = False
        '
        'SectionsTBLBindingSource1
        '
        Me.SectionsTBLBindingSource1.DataMember = "SectionsTBL"
        Me.SectionsTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'SectionSearch2
        '
        Me.SectionSearch2.Location = New System.Drawing.Point(713, 524)
        Me.SectionSearch2.Name = "SectionSearch2"
        Me.SectionSearch2.Size = New System.Drawing.Size(75, 20)
        Me.SectionSearch2.TabIndex = 416
        Me.SectionSearch2.Text = "Button1"
        Me.SectionSearch2.UseVisualStyleBackColor = True
        '
        'SectionGrid2
        '
        Me.SectionGrid2.AllowUserToAddRows = False
        Me.SectionGrid2.AllowUserToDeleteRows = False
        Me.SectionGrid2.AutoGenerateColumns = False
        Me.SectionGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SectionGrid2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn1})
        Me.SectionGrid2.DataSource = Me.TransactionsTBLBindingSource1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SectionGrid2.DefaultCellStyle = DataGridViewCellStyle2
        Me.SectionGrid2.Location = New System.Drawing.Point(377, 226)
        Me.SectionGrid2.Name = "SectionGrid2"
        Me.SectionGrid2.ReadOnly = True
        Me.SectionGrid2.Size = New System.Drawing.Size(355, 65)
        Me.SectionGrid2.TabIndex = 415
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MQty"
        DataGridViewCellStyle3.Format = "n2"
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn2.HeaderText = "MQty"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MItemName"
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn1.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 220
        '
        'PrintDocument2
        '
        '
        'PrintDialog2
        '
        Me.PrintDialog2.UseEXDialog = True
        '
        'ListBox3
        '
        Me.ListBox3.DataSource = Me.TransactionsTBLBindingSource2
        Me.ListBox3.DisplayMember = "MItemCode"
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(738, 300)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(120, 69)
        Me.ListBox3.TabIndex = 426
        '
        'TransactionsTBLBindingSource2
        '
        Me.TransactionsTBLBindingSource2.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource2.DataSource = Me.DordaFenDBDataSet
        '
        'PrintSection3
        '
        Me.PrintSection3.BackColor = System.Drawing.Color.Teal
        Me.PrintSection3.FlatAppearance.BorderSize = 0
        Me.PrintSection3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PrintSection3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PrintSection3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintSection3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintSection3.ForeColor = System.Drawing.Color.White
        Me.PrintSection3.Location = New System.Drawing.Point(570, 563)
        Me.PrintSection3.Name = "PrintSection3"
        Me.PrintSection3.Size = New System.Drawing.Size(120, 29)
        Me.PrintSection3.TabIndex = 425
        Me.PrintSection3.Text = "Test Print"
        Me.PrintSection3.UseVisualStyleBackColor = False
        '
        'Section3Printer
        '
        Me.Section3Printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section3Printer.FormattingEnabled = True
        Me.Section3Printer.Location = New System.Drawing.Point(12, 240)
        Me.Section3Printer.Name = "Section3Printer"
        Me.Section3Printer.Size = New System.Drawing.Size(260, 21)
        Me.Section3Printer.TabIndex = 424
        Me.Section3Printer.Visible = False
        '
        'Section3
        '
        Me.Section3.DataSource = Me.SectionsTBLBindingSource2
        Me.Section3.DisplayMember = "SectionName"
        Me.Section3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section3.FormattingEnabled = True
        Me.Section3.Location = New System.Drawing.Point(12, 214)
        Me.Section3.Name = "Section3"
        Me.Section3.Size = New System.Drawing.Size(260, 21)
        Me.Section3.TabIndex = 423
        Me.Section3.Visible = False
        '
        'SectionsTBLBindingSource2
        '
        Me.SectionsTBLBindingSource2.DataMember = "SectionsTBL"
        Me.SectionsTBLBindingSource2.DataSource = Me.DordaFenDBDataSet
        '
        'SectionSearch3
        '
        Me.SectionSearch3.Location = New System.Drawing.Point(713, 550)
        Me.SectionSearch3.Name = "SectionSearch3"
        Me.SectionSearch3.Size = New System.Drawing.Size(75, 20)
        Me.SectionSearch3.TabIndex = 422
        Me.SectionSearch3.Text = "Button1"
        Me.SectionSearch3.UseVisualStyleBackColor = True
        '
        'SectionGrid3
        '
        Me.SectionGrid3.AllowUserToAddRows = False
        Me.SectionGrid3.AllowUserToDeleteRows = False
        Me.SectionGrid3.AutoGenerateColumns = False
        Me.SectionGrid3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SectionGrid3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn3})
        Me.SectionGrid3.DataSource = Me.TransactionsTBLBindingSource2
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SectionGrid3.DefaultCellStyle = DataGridViewCellStyle4
        Me.SectionGrid3.Location = New System.Drawing.Point(377, 300)
        Me.SectionGrid3.Name = "SectionGrid3"
        Me.SectionGrid3.ReadOnly = True
        Me.SectionGrid3.Size = New System.Drawing.Size(355, 69)
        Me.SectionGrid3.TabIndex = 421
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MQty"
        DataGridViewCellStyle9.Format = "n2"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn4.HeaderText = "MQty"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MItemName"
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn3.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 220
        '
        'PrintDialog3
        '
        Me.PrintDialog3.UseEXDialog = True
        '
        'PrintDocument3
        '
        '
        'ListBox4
        '
        Me.ListBox4.DataSource = Me.TransactionsTBLBindingSource3
        Me.ListBox4.DisplayMember = "MItemCode"
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(738, 386)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(120, 82)
        Me.ListBox4.TabIndex = 432
        '
        'TransactionsTBLBindingSource3
        '
        Me.TransactionsTBLBindingSource3.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource3.DataSource = Me.DordaFenDBDataSet
        '
        'PrintSection4
        '
        Me.PrintSection4.BackColor = System.Drawing.Color.Teal
        Me.PrintSection4.FlatAppearance.BorderSize = 0
        Me.PrintSection4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PrintSection4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PrintSection4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintSection4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintSection4.ForeColor = System.Drawing.Color.White
        Me.PrintSection4.Location = New System.Drawing.Point(570, 598)
        Me.PrintSection4.Name = "PrintSection4"
        Me.PrintSection4.Size = New System.Drawing.Size(120, 29)
        Me.PrintSection4.TabIndex = 431
        Me.PrintSection4.Text = "Test Print"
        Me.PrintSection4.UseVisualStyleBackColor = False
        '
        'Section4Printer
        '
        Me.Section4Printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section4Printer.FormattingEnabled = True
        Me.Section4Printer.Location = New System.Drawing.Point(12, 325)
        Me.Section4Printer.Name = "Section4Printer"
        Me.Section4Printer.Size = New System.Drawing.Size(260, 21)
        Me.Section4Printer.TabIndex = 430
        Me.Section4Printer.Visible = False
        '
        'Section4
        '
        Me.Section4.DataSource = Me.SectionsTBLBindingSource3
        Me.Section4.DisplayMember = "SectionName"
        Me.Section4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Section4.FormattingEnabled = True
        Me.Section4.Location = New System.Drawing.Point(12, 299)
        Me.Section4.Name = "Section4"
        Me.Section4.Size = New System.Drawing.Size(260, 21)
        Me.Section4.TabIndex = 429
        Me.Section4.Visible = False
        '
        'SectionsTBLBindingSource3
        '
        Me.SectionsTBLBindingSource3.DataMember = "SectionsTBL"
        Me.SectionsTBLBindingSource3.DataSource = Me.DordaFenDBDataSet
        '
        'SectionSearch4
        '
        Me.SectionSearch4.Location = New System.Drawing.Point(713, 573)
        Me.SectionSearch4.Name = "SectionSearch4"
        Me.SectionSearch4.Size = New System.Drawing.Size(75, 20)
        Me.SectionSearch4.TabIndex = 428
        Me.SectionSearch4.Text = "Button1"
        Me.SectionSearch4.UseVisualStyleBackColor = True
        '
        'SectionGrid4
        '
        Me.SectionGrid4.AllowUserToAddRows = False
        Me.SectionGrid4.AllowUserToDeleteRows = False
        Me.SectionGrid4.AutoGenerateColumns = False
        Me.SectionGrid4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SectionGrid4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn5})
        Me.SectionGrid4.DataSource = Me.TransactionsTBLBindingSource3
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SectionGrid4.DefaultCellStyle = DataGridViewCellStyle5
        Me.SectionGrid4.Location = New System.Drawing.Point(377, 386)
        Me.SectionGrid4.Name = "SectionGrid4"
        Me.SectionGrid4.ReadOnly = True
        Me.SectionGrid4.Size = New System.Drawing.Size(355, 82)
        Me.SectionGrid4.TabIndex = 427
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "MQty"
        DataGridViewCellStyle15.Format = "n2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn6.HeaderText = "MQty"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MItemName"
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn5.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 220
        '
        'PrintDocument4
        '
        '
        'PrintDialog4
        '
        Me.PrintDialog4.UseEXDialog = True
        '
        'SectionChk1
        '
        Me.SectionChk1.AutoSize = True
        Me.SectionChk1.Location = New System.Drawing.Point(12, 15)
        Me.SectionChk1.Name = "SectionChk1"
        Me.SectionChk1.Size = New System.Drawing.Size(71, 17)
        Me.SectionChk1.TabIndex = 433
        Me.SectionChk1.Text = "Section 1"
        Me.SectionChk1.UseVisualStyleBackColor = True
        '
        'SectionChk3
        '
        Me.SectionChk3.AutoSize = True
        Me.SectionChk3.Location = New System.Drawing.Point(12, 197)
        Me.SectionChk3.Name = "SectionChk3"
        Me.SectionChk3.Size = New System.Drawing.Size(71, 17)
        Me.SectionChk3.TabIndex = 434
        Me.SectionChk3.Text = "Section 3"
        Me.SectionChk3.UseVisualStyleBackColor = True
        '
        'SectionChk2
        '
        Me.SectionChk2.AutoSize = True
        Me.SectionChk2.Location = New System.Drawing.Point(12, 108)
        Me.SectionChk2.Name = "SectionChk2"
        Me.SectionChk2.Size = New System.Drawing.Size(71, 17)
        Me.SectionChk2.TabIndex = 435
        Me.SectionChk2.Text = "Section 2"
        Me.SectionChk2.UseVisualStyleBackColor = True
        '
        'SectionChk4
        '
        Me.SectionChk4.AutoSize = True
        Me.SectionChk4.Location = New System.Drawing.Point(12, 281)
        Me.SectionChk4.Name = "SectionChk4"
        Me.SectionChk4.Size = New System.Drawing.Size(71, 17)
        Me.SectionChk4.TabIndex = 436
        Me.SectionChk4.Text = "Section 4"
        Me.SectionChk4.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(4, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(277, 391)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 437
        Me.PictureBox1.TabStop = False
        '
        'VcNameTxt
        '
        Me.VcNameTxt.Enabled = False
        Me.VcNameTxt.Location = New System.Drawing.Point(430, 43)
        Me.VcNameTxt.Name = "VcNameTxt"
        Me.VcNameTxt.Size = New System.Drawing.Size(102, 20)
        Me.VcNameTxt.TabIndex = 438
        '
        'BillRefer
        '
        Me.BillRefer.Location = New System.Drawing.Point(955, 59)
        Me.BillRefer.Name = "BillRefer"
        Me.BillRefer.Size = New System.Drawing.Size(130, 20)
        Me.BillRefer.TabIndex = 440
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DataGridView1.DataSource = Me.TransactionsTBLBindingSource4
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.Location = New System.Drawing.Point(864, 197)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(326, 184)
        Me.DataGridView1.TabIndex = 441
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MQty"
        DataGridViewCellStyle11.Format = "n2"
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn7.HeaderText = "MQty"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MItemName"
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn8.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 220
        '
        'TransactionsTBLBindingSource4
        '
        Me.TransactionsTBLBindingSource4.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource4.DataSource = Me.DordaFenDBDataSet
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(540, 19)
        Label7.Name = "MDateLabel1"
        Label7.Size = New System.Drawing.Size(42, 13)
        Label7.TabIndex = 441
        Label7.Text = "MDate:"
        '
        'MDateDateTimePicker
        '
        Me.MDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TransactionsTBLBindingSource4, "MDate", True))
        Me.MDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MDateDateTimePicker.Location = New System.Drawing.Point(588, 15)
        Me.MDateDateTimePicker.Name = "MDateDateTimePicker"
        Me.MDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.MDateDateTimePicker.TabIndex = 442
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(543, 44)
        Label8.Name = "MUserLabel"
        Label8.Size = New System.Drawing.Size(41, 13)
        Label8.TabIndex = 442
        Label8.Text = "MUser:"
        '
        'MUserTextBox
        '
        Me.MUserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionsTBLBindingSource4, "MUser", True))
        Me.MUserTextBox.Location = New System.Drawing.Point(590, 41)
        Me.MUserTextBox.Name = "MUserTextBox"
        Me.MUserTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MUserTextBox.TabIndex = 443
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(710, 47)
        Label9.Name = "MEmployeeLabel"
        Label9.Size = New System.Drawing.Size(65, 13)
        Label9.TabIndex = 443
        Label9.Text = "MEmployee:"
        '
        'MEmployeeTextBox
        '
        Me.MEmployeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionsTBLBindingSource4, "MEmployee", True))
        Me.MEmployeeTextBox.Location = New System.Drawing.Point(781, 44)
        Me.MEmployeeTextBox.Name = "MEmployeeTextBox"
        Me.MEmployeeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MEmployeeTextBox.TabIndex = 444
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(554, 72)
        Label10.Name = "MOrderTypeLabel"
        Label10.Size = New System.Drawing.Size(72, 13)
        Label10.TabIndex = 444
        Label10.Text = "MOrder Type:"
        '
        'MOrderTypeTextBox
        '
        Me.MOrderTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionsTBLBindingSource4, "MOrderType", True))
        Me.MOrderTypeTextBox.Location = New System.Drawing.Point(632, 69)
        Me.MOrderTypeTextBox.Name = "MOrderTypeTextBox"
        Me.MOrderTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MOrderTypeTextBox.TabIndex = 445
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(749, 75)
        Label11.Name = "MSOrderRefLabel"
        Label11.Size = New System.Drawing.Size(72, 13)
        Label11.TabIndex = 445
        Label11.Text = "MSOrder Ref:"
        '
        'MSOrderRefTextBox
        '
        Me.MSOrderRefTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransactionsTBLBindingSource4, "MSOrderRef", True))
        Me.MSOrderRefTextBox.Location = New System.Drawing.Point(827, 72)
        Me.MSOrderRefTextBox.Name = "MSOrderRefTextBox"
        Me.MSOrderRefTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MSOrderRefTextBox.TabIndex = 446
        '
        'KOTPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(288, 405)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Me.MSOrderRefTextBox)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Me.MOrderTypeTextBox)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.MEmployeeTextBox)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.MUserTextBox)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.MDateDateTimePicker)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.BillRefer)
        Me.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.Controls.Add(Me.VcNameTxt)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.PrintSection4)
        Me.Controls.Add(Me.Section4Printer)
        Me.Controls.Add(Me.Section4)
        Me.Controls.Add(Me.SectionSearch4)
        Me.Controls.Add(Me.SectionGrid4)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.PrintSection3)
        Me.Controls.Add(Me.Section3Printer)
        Me.Controls.Add(Me.Section3)
        Me.Controls.Add(Me.SectionSearch3)
        Me.Controls.Add(Me.SectionGrid3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.PrintSection2)
        Me.Controls.Add(Me.Section2Printer)
        Me.Controls.Add(Me.Section2)
        Me.Controls.Add(Me.SectionSearch2)
        Me.Controls.Add(Me.SectionGrid2)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.Timepicker)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.PrintSection1)
        Me.Controls.Add(Me.Section1Printer)
        Me.Controls.Add(Me.Section1)
        Me.Controls.Add(Me.SectionSearch1)
        Me.Controls.Add(Me.FillByMVoucherNameMInvNoMBranchToolStrip)
        Me.Controls.Add(Me.SearchBtn)
        Me.Controls.Add(Me.VoucherNumberTxt)
        Me.Controls.Add(Me.SectionChk1)
        Me.Controls.Add(Me.SectionChk2)
        Me.Controls.Add(Me.SectionChk3)
        Me.Controls.Add(Me.SectionChk4)
        Me.Controls.Add(Me.TransactionsTBLBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "KOTPrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KOT Print"
        CType(Me.TransactionsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransactionsTBLBindingNavigator.ResumeLayout(False)
        Me.TransactionsTBLBindingNavigator.PerformLayout()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.ResumeLayout(False)
        Me.FillByMVoucherNameMInvNoMBranchToolStrip.PerformLayout()
        CType(Me.TransactionsTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionsTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionsTBLBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionsTBLBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents TransactionsTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransactionsTBLTableAdapter As DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TransactionsTBLBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TransactionsTBLBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TransactionsTBLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents VoucherNumberTxt As System.Windows.Forms.TextBox
    Friend WithEvents SectionsTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SectionsTBLTableAdapter As DordaFenDBDataSetTableAdapters.SectionsTBLTableAdapter
    Friend WithEvents SearchBtn As System.Windows.Forms.Button
    Friend WithEvents FillByMVoucherNameMInvNoMBranchToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents MVoucherNameToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MVoucherNameToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MInvNoToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MInvNoToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MBranchToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MBranchToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByMVoucherNameMInvNoMBranchToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SectionSearch1 As System.Windows.Forms.Button
    Friend WithEvents Section1 As System.Windows.Forms.ComboBox
    Friend WithEvents Section1Printer As System.Windows.Forms.ComboBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Preview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Print As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintSection1 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Timepicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FontDialogBold As System.Windows.Forms.FontDialog
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents PrintSection2 As System.Windows.Forms.Button
    Friend WithEvents Section2Printer As System.Windows.Forms.ComboBox
    Friend WithEvents Section2 As System.Windows.Forms.ComboBox
    Friend WithEvents SectionsTBLBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SectionSearch2 As System.Windows.Forms.Button
    Friend WithEvents SectionGrid2 As System.Windows.Forms.DataGridView
    Friend WithEvents TransactionsTBLBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog2 As System.Windows.Forms.PrintDialog
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents PrintSection3 As System.Windows.Forms.Button
    Friend WithEvents Section3Printer As System.Windows.Forms.ComboBox
    Friend WithEvents Section3 As System.Windows.Forms.ComboBox
    Friend WithEvents SectionSearch3 As System.Windows.Forms.Button
    Friend WithEvents SectionGrid3 As System.Windows.Forms.DataGridView
    Friend WithEvents SectionsTBLBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents TransactionsTBLBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents PrintDialog3 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument3 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents PrintSection4 As System.Windows.Forms.Button
    Friend WithEvents Section4Printer As System.Windows.Forms.ComboBox
    Friend WithEvents Section4 As System.Windows.Forms.ComboBox
    Friend WithEvents SectionSearch4 As System.Windows.Forms.Button
    Friend WithEvents SectionGrid4 As System.Windows.Forms.DataGridView
    Friend WithEvents TransactionsTBLBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents SectionsTBLBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents PrintDocument4 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog4 As System.Windows.Forms.PrintDialog
    Friend WithEvents SectionChk1 As System.Windows.Forms.CheckBox
    Friend WithEvents SectionChk3 As System.Windows.Forms.CheckBox
    Friend WithEvents SectionChk2 As System.Windows.Forms.CheckBox
    Friend WithEvents SectionChk4 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents VcNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents BillRefer As TextBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents TransactionsTBLBindingSource4 As BindingSource
    Friend WithEvents MDateDateTimePicker As DateTimePicker
    Friend WithEvents MUserTextBox As TextBox
    Friend WithEvents MEmployeeTextBox As TextBox
    Friend WithEvents MOrderTypeTextBox As TextBox
    Friend WithEvents MSOrderRefTextBox As TextBox
End Class
