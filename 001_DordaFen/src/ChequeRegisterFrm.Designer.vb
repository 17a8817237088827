<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChequeRegisterFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChequeRegisterFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.LedgerVoucherTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerVoucherTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.LedgerVoucherTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.LedgerVoucherTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerVoucherTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.BranchCmb = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountCmb = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusCmb = New System.Windows.Forms.ComboBox()
        Me.ShowBtn = New System.Windows.Forms.Button()
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedSinBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinVoucherTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinVoucherTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinDebitLedgerToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinDebitLedgerToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedPaymentStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedPaymentStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedSinBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinVoucherTypeToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinVoucherTypeToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinCreditLedgerToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinCreditLedgerToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedPaymentStatusToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedPaymentStatusToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedSinVoucherTypeToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinVoucherTypeToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinCreditLedgerToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinCreditLedgerToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedPaymentStatusToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedPaymentStatusToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedSinVoucherTypeToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinVoucherTypeToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedSinDebitLedgerToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedSinDebitLedgerToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedPaymentStatusToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.LedPaymentStatusToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.B = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerVoucherTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerVoucherTBLBindingNavigator.SuspendLayout()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.SuspendLayout()
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.SuspendLayout()
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.SuspendLayout()
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LedgerVoucherTBLBindingSource
        '
        Me.LedgerVoucherTBLBindingSource.DataMember = "LedgerVoucherTBL"
        Me.LedgerVoucherTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerVoucherTBLTableAdapter
        '
        Me.LedgerVoucherTBLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Me.BranchHeadTblTableAdapter
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTBLTableAdapter = Nothing
        Me.TableAdapterManager.CusTAndCTableAdapter = Nothing
        Me.TableAdapterManager.DataEntryUpdTableAdapter = Nothing
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Me.LedgerHeadTblTableAdapter
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Me.LedgerVoucherTBLTableAdapter
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTableAdapter = Nothing
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'LedgerVoucherTBLBindingNavigator
        '
        Me.LedgerVoucherTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LedgerVoucherTBLBindingNavigator.BindingSource = Me.LedgerVoucherTBLBindingSource
        Me.LedgerVoucherTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LedgerVoucherTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LedgerVoucherTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerVoucherTBLBindingNavigatorSaveItem})
        Me.LedgerVoucherTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LedgerVoucherTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LedgerVoucherTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LedgerVoucherTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LedgerVoucherTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LedgerVoucherTBLBindingNavigator.Name = "LedgerVoucherTBLBindingNavigator"
        Me.LedgerVoucherTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LedgerVoucherTBLBindingNavigator.Size = New System.Drawing.Size(1131, 25)
        Me.LedgerVoucherTBLBindingNavigator.TabIndex = 0
        Me.LedgerVoucherTBLBindingNavigator.Text = "BindingNavigator1"
        Me.LedgerVoucherTBLBindingNavigator.Visible = False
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
        'LedgerVoucherTBLBindingNavigatorSaveItem
        '
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("LedgerVoucherTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.Name = "LedgerVoucherTBLBindingNavigatorSaveItem"
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LedgerVoucherTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'LedgerVoucherTBLDataGridView
        '
        Me.LedgerVoucherTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerVoucherTBLDataGridView.AllowUserToDeleteRows = False
        Me.LedgerVoucherTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerVoucherTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.LedgerVoucherTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerVoucherTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LedgerVoucherTBLDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.LedgerVoucherTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerVoucherTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn27})
        Me.LedgerVoucherTBLDataGridView.DataSource = Me.LedgerVoucherTBLBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerVoucherTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.LedgerVoucherTBLDataGridView.GridColor = System.Drawing.SystemColors.Control
        Me.LedgerVoucherTBLDataGridView.Location = New System.Drawing.Point(75, 50)
        Me.LedgerVoucherTBLDataGridView.Name = "LedgerVoucherTBLDataGridView"
        Me.LedgerVoucherTBLDataGridView.RowHeadersVisible = False
        Me.LedgerVoucherTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerVoucherTBLDataGridView.Size = New System.Drawing.Size(1149, 469)
        Me.LedgerVoucherTBLDataGridView.TabIndex = 1
        '
        'BranchCmb
        '
        Me.BranchCmb.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCmb.DisplayMember = "BranchName"
        Me.BranchCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchCmb.FormattingEnabled = True
        Me.BranchCmb.Location = New System.Drawing.Point(557, 180)
        Me.BranchCmb.Name = "BranchCmb"
        Me.BranchCmb.Size = New System.Drawing.Size(236, 24)
        Me.BranchCmb.TabIndex = 2
        '
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'AccountCmb
        '
        Me.AccountCmb.DataSource = Me.LedgerHeadTblBindingSource
        Me.AccountCmb.DisplayMember = "LedName"
        Me.AccountCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccountCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.AccountCmb.FormattingEnabled = True
        Me.AccountCmb.Location = New System.Drawing.Point(557, 210)
        Me.AccountCmb.Name = "AccountCmb"
        Me.AccountCmb.Size = New System.Drawing.Size(236, 24)
        Me.AccountCmb.TabIndex = 3
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'StatusCmb
        '
        Me.StatusCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.StatusCmb.FormattingEnabled = True
        Me.StatusCmb.Items.AddRange(New Object() {"UnVerified", "Collected", "Hold", "Bounced"})
        Me.StatusCmb.Location = New System.Drawing.Point(557, 239)
        Me.StatusCmb.Name = "StatusCmb"
        Me.StatusCmb.Size = New System.Drawing.Size(236, 24)
        Me.StatusCmb.TabIndex = 4
        '
        'ShowBtn
        '
        Me.ShowBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShowBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ShowBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ShowBtn.FlatAppearance.BorderSize = 0
        Me.ShowBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ShowBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ShowBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowBtn.ForeColor = System.Drawing.Color.White
        Me.ShowBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowBtn.Location = New System.Drawing.Point(475, 269)
        Me.ShowBtn.Name = "ShowBtn"
        Me.ShowBtn.Size = New System.Drawing.Size(318, 31)
        Me.ShowBtn.TabIndex = 404
        Me.ShowBtn.Text = "Show"
        Me.ShowBtn.UseVisualStyleBackColor = False
        '
        'FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip
        '
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedSinBranchToolStripLabel, Me.LedSinBranchToolStripTextBox, Me.LedSinVoucherTypeToolStripLabel, Me.LedSinVoucherTypeToolStripTextBox, Me.LedSinDebitLedgerToolStripLabel, Me.LedSinDebitLedgerToolStripTextBox, Me.LedPaymentStatusToolStripLabel, Me.LedPaymentStatusToolStripTextBox, Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton})
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.Name = "FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip"
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.Size = New System.Drawing.Size(1131, 25)
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.TabIndex = 405
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.Text = "FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolSt" &
    "rip"
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.Visible = False
        '
        'LedSinBranchToolStripLabel
        '
        Me.LedSinBranchToolStripLabel.Name = "LedSinBranchToolStripLabel"
        Me.LedSinBranchToolStripLabel.Size = New System.Drawing.Size(82, 22)
        Me.LedSinBranchToolStripLabel.Text = "LedSinBranch:"
        '
        'LedSinBranchToolStripTextBox
        '
        Me.LedSinBranchToolStripTextBox.Name = "LedSinBranchToolStripTextBox"
        Me.LedSinBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedSinVoucherTypeToolStripLabel
        '
        Me.LedSinVoucherTypeToolStripLabel.Name = "LedSinVoucherTypeToolStripLabel"
        Me.LedSinVoucherTypeToolStripLabel.Size = New System.Drawing.Size(112, 22)
        Me.LedSinVoucherTypeToolStripLabel.Text = "LedSinVoucherType:"
        '
        'LedSinVoucherTypeToolStripTextBox
        '
        Me.LedSinVoucherTypeToolStripTextBox.Name = "LedSinVoucherTypeToolStripTextBox"
        Me.LedSinVoucherTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedSinDebitLedgerToolStripLabel
        '
        Me.LedSinDebitLedgerToolStripLabel.Name = "LedSinDebitLedgerToolStripLabel"
        Me.LedSinDebitLedgerToolStripLabel.Size = New System.Drawing.Size(109, 22)
        Me.LedSinDebitLedgerToolStripLabel.Text = "LedSinDebitLedger:"
        '
        'LedSinDebitLedgerToolStripTextBox
        '
        Me.LedSinDebitLedgerToolStripTextBox.Name = "LedSinDebitLedgerToolStripTextBox"
        Me.LedSinDebitLedgerToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedPaymentStatusToolStripLabel
        '
        Me.LedPaymentStatusToolStripLabel.Name = "LedPaymentStatusToolStripLabel"
        Me.LedPaymentStatusToolStripLabel.Size = New System.Drawing.Size(108, 22)
        Me.LedPaymentStatusToolStripLabel.Text = "LedPaymentStatus:"
        '
        'LedPaymentStatusToolStripTextBox
        '
        Me.LedPaymentStatusToolStripTextBox.Name = "LedPaymentStatusToolStripTextBox"
        Me.LedPaymentStatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton
        '
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton.Name = "FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolSt" &
    "ripButton"
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton.Size = New System.Drawing.Size(453, 19)
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton.Text = "FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPT"
        '
        'FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip
        '
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedSinBranchToolStripLabel1, Me.LedSinBranchToolStripTextBox1, Me.LedSinVoucherTypeToolStripLabel1, Me.LedSinVoucherTypeToolStripTextBox1, Me.LedSinCreditLedgerToolStripLabel, Me.LedSinCreditLedgerToolStripTextBox, Me.LedPaymentStatusToolStripLabel1, Me.LedPaymentStatusToolStripTextBox1, Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton})
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.Name = "FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolSt" &
    "rip"
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.Size = New System.Drawing.Size(1131, 25)
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.TabIndex = 406
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.Text = "FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolSt" &
    "rip"
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.Visible = False
        '
        'LedSinBranchToolStripLabel1
        '
        Me.LedSinBranchToolStripLabel1.Name = "LedSinBranchToolStripLabel1"
        Me.LedSinBranchToolStripLabel1.Size = New System.Drawing.Size(82, 22)
        Me.LedSinBranchToolStripLabel1.Text = "LedSinBranch:"
        '
        'LedSinBranchToolStripTextBox1
        '
        Me.LedSinBranchToolStripTextBox1.Name = "LedSinBranchToolStripTextBox1"
        Me.LedSinBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedSinVoucherTypeToolStripLabel1
        '
        Me.LedSinVoucherTypeToolStripLabel1.Name = "LedSinVoucherTypeToolStripLabel1"
        Me.LedSinVoucherTypeToolStripLabel1.Size = New System.Drawing.Size(112, 22)
        Me.LedSinVoucherTypeToolStripLabel1.Text = "LedSinVoucherType:"
        '
        'LedSinVoucherTypeToolStripTextBox1
        '
        Me.LedSinVoucherTypeToolStripTextBox1.Name = "LedSinVoucherTypeToolStripTextBox1"
        Me.LedSinVoucherTypeToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedSinCreditLedgerToolStripLabel
        '
        Me.LedSinCreditLedgerToolStripLabel.Name = "LedSinCreditLedgerToolStripLabel"
        Me.LedSinCreditLedgerToolStripLabel.Size = New System.Drawing.Size(113, 22)
        Me.LedSinCreditLedgerToolStripLabel.Text = "LedSinCreditLedger:"
        '
        'LedSinCreditLedgerToolStripTextBox
        '
        Me.LedSinCreditLedgerToolStripTextBox.Name = "LedSinCreditLedgerToolStripTextBox"
        Me.LedSinCreditLedgerToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedPaymentStatusToolStripLabel1
        '
        Me.LedPaymentStatusToolStripLabel1.Name = "LedPaymentStatusToolStripLabel1"
        Me.LedPaymentStatusToolStripLabel1.Size = New System.Drawing.Size(108, 22)
        Me.LedPaymentStatusToolStripLabel1.Text = "LedPaymentStatus:"
        '
        'LedPaymentStatusToolStripTextBox1
        '
        Me.LedPaymentStatusToolStripTextBox1.Name = "LedPaymentStatusToolStripTextBox1"
        Me.LedPaymentStatusToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton
        '
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton.Name = "FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolS" &
    "tripButton"
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton.Size = New System.Drawing.Size(466, 19)
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton.Text = "FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENT"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(476, 157)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton1.TabIndex = 407
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Paid"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(545, 157)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(69, 17)
        Me.RadioButton2.TabIndex = 408
        Me.RadioButton2.Text = "Collected"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(737, 184)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(37, 17)
        Me.CheckBox1.TabIndex = 411
        Me.CheckBox1.Text = "All"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SaveBtn.FlatAppearance.BorderSize = 0
        Me.SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveBtn.Location = New System.Drawing.Point(988, 525)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(236, 31)
        Me.SaveBtn.TabIndex = 412
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip
        '
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedSinVoucherTypeToolStripLabel2, Me.LedSinVoucherTypeToolStripTextBox2, Me.LedSinCreditLedgerToolStripLabel1, Me.LedSinCreditLedgerToolStripTextBox1, Me.LedPaymentStatusToolStripLabel2, Me.LedPaymentStatusToolStripTextBox2, Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton, Me.ToolStripSplitButton1})
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.Name = "FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip"
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.Size = New System.Drawing.Size(1131, 25)
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.TabIndex = 413
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.Text = "FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip"
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.Visible = False
        '
        'LedSinVoucherTypeToolStripLabel2
        '
        Me.LedSinVoucherTypeToolStripLabel2.Name = "LedSinVoucherTypeToolStripLabel2"
        Me.LedSinVoucherTypeToolStripLabel2.Size = New System.Drawing.Size(112, 22)
        Me.LedSinVoucherTypeToolStripLabel2.Text = "LedSinVoucherType:"
        '
        'LedSinVoucherTypeToolStripTextBox2
        '
        Me.LedSinVoucherTypeToolStripTextBox2.Name = "LedSinVoucherTypeToolStripTextBox2"
        Me.LedSinVoucherTypeToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'LedSinCreditLedgerToolStripLabel1
        '
        Me.LedSinCreditLedgerToolStripLabel1.Name = "LedSinCreditLedgerToolStripLabel1"
        Me.LedSinCreditLedgerToolStripLabel1.Size = New System.Drawing.Size(113, 22)
        Me.LedSinCreditLedgerToolStripLabel1.Text = "LedSinCreditLedger:"
        '
        'LedSinCreditLedgerToolStripTextBox1
        '
        Me.LedSinCreditLedgerToolStripTextBox1.Name = "LedSinCreditLedgerToolStripTextBox1"
        Me.LedSinCreditLedgerToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedPaymentStatusToolStripLabel2
        '
        Me.LedPaymentStatusToolStripLabel2.Name = "LedPaymentStatusToolStripLabel2"
        Me.LedPaymentStatusToolStripLabel2.Size = New System.Drawing.Size(108, 22)
        Me.LedPaymentStatusToolStripLabel2.Text = "LedPaymentStatus:"
        '
        'LedPaymentStatusToolStripTextBox2
        '
        Me.LedPaymentStatusToolStripTextBox2.Name = "LedPaymentStatusToolStripTextBox2"
        Me.LedPaymentStatusToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton
        '
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton.Name = "FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton"
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton.Size = New System.Drawing.Size(394, 22)
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton.Text = "FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENT"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripSplitButton1.Text = "ToolStripSplitButton1"
        '
        'FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip
        '
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedSinVoucherTypeToolStripLabel3, Me.LedSinVoucherTypeToolStripTextBox3, Me.LedSinDebitLedgerToolStripLabel1, Me.LedSinDebitLedgerToolStripTextBox1, Me.LedPaymentStatusToolStripLabel3, Me.LedPaymentStatusToolStripTextBox3, Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton})
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.Name = "FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip"
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.Size = New System.Drawing.Size(1131, 25)
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.TabIndex = 414
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.Text = "FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip"
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.Visible = False
        '
        'LedSinVoucherTypeToolStripLabel3
        '
        Me.LedSinVoucherTypeToolStripLabel3.Name = "LedSinVoucherTypeToolStripLabel3"
        Me.LedSinVoucherTypeToolStripLabel3.Size = New System.Drawing.Size(112, 22)
        Me.LedSinVoucherTypeToolStripLabel3.Text = "LedSinVoucherType:"
        '
        'LedSinVoucherTypeToolStripTextBox3
        '
        Me.LedSinVoucherTypeToolStripTextBox3.Name = "LedSinVoucherTypeToolStripTextBox3"
        Me.LedSinVoucherTypeToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        '
        'LedSinDebitLedgerToolStripLabel1
        '
        Me.LedSinDebitLedgerToolStripLabel1.Name = "LedSinDebitLedgerToolStripLabel1"
        Me.LedSinDebitLedgerToolStripLabel1.Size = New System.Drawing.Size(109, 22)
        Me.LedSinDebitLedgerToolStripLabel1.Text = "LedSinDebitLedger:"
        '
        'LedSinDebitLedgerToolStripTextBox1
        '
        Me.LedSinDebitLedgerToolStripTextBox1.Name = "LedSinDebitLedgerToolStripTextBox1"
        Me.LedSinDebitLedgerToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedPaymentStatusToolStripLabel3
        '
        Me.LedPaymentStatusToolStripLabel3.Name = "LedPaymentStatusToolStripLabel3"
        Me.LedPaymentStatusToolStripLabel3.Size = New System.Drawing.Size(108, 22)
        Me.LedPaymentStatusToolStripLabel3.Text = "LedPaymentStatus:"
        '
        'LedPaymentStatusToolStripTextBox3
        '
        Me.LedPaymentStatusToolStripTextBox3.Name = "LedPaymentStatusToolStripTextBox3"
        Me.LedPaymentStatusToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton
        '
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton.Name = "FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton"
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton.Size = New System.Drawing.Size(381, 22)
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton.Text = "FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPT"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(-1, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1237, 45)
        Me.Panel2.TabIndex = 415
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(11, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 36)
        Me.Button5.TabIndex = 190
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.BackColor = System.Drawing.Color.Transparent
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(60, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(202, 24)
        Me.TittleHead.TabIndex = 45
        Me.TittleHead.Text = "Payment Verification"
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1143, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 45)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1299, 362)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 23)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1236, 568)
        Me.ShapeContainer1.TabIndex = 416
        Me.ShapeContainer1.TabStop = False
        '
        'B
        '
        Me.B.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.B.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.B.FlatAppearance.BorderSize = 0
        Me.B.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.B.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B.ForeColor = System.Drawing.Color.White
        Me.B.Location = New System.Drawing.Point(475, 180)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(82, 24)
        Me.B.TabIndex = 417
        Me.B.Text = "Branch"
        Me.B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.B)
        Me.Panel1.Controls.Add(Me.Button94)
        Me.Panel1.Controls.Add(Me.ShowBtn)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.AccountCmb)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.BranchCmb)
        Me.Panel1.Controls.Add(Me.StatusCmb)
        Me.Panel1.Location = New System.Drawing.Point(-1, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1237, 525)
        Me.Panel1.TabIndex = 418
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button94.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button94.FlatAppearance.BorderSize = 0
        Me.Button94.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button94.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button94.ForeColor = System.Drawing.Color.White
        Me.Button94.Location = New System.Drawing.Point(3, 500)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(63, 21)
        Me.Button94.TabIndex = 412
        Me.Button94.Text = "Selection"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(475, 210)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 24)
        Me.Button1.TabIndex = 418
        Me.Button1.Text = "Account"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(475, 239)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(82, 24)
        Me.Button2.TabIndex = 419
        Me.Button2.Text = "Status"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LedSinBranch"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedSinVoucherName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedSinVoucherNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Vc No"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LedSinPosingDate"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Posting Date"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LedSinDebitLedger"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 150
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LedSinCreditLedger"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 150
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LedSinNarration"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "LedSingChqNo"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Ref"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LedSinAmount"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N3"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn14.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "LedPaymentStatus"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn27.Items.AddRange(New Object() {"Collected", "Hold", "Bounced", "UnVerified"})
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ChequeRegisterFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1236, 568)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.LedgerVoucherTBLDataGridView)
        Me.Controls.Add(Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip)
        Me.Controls.Add(Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip)
        Me.Controls.Add(Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip)
        Me.Controls.Add(Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip)
        Me.Controls.Add(Me.LedgerVoucherTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "ChequeRegisterFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ChequeRegisterFrm"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerVoucherTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerVoucherTBLBindingNavigator.ResumeLayout(False)
        Me.LedgerVoucherTBLBindingNavigator.PerformLayout()
        CType(Me.LedgerVoucherTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.ResumeLayout(False)
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.PerformLayout()
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.ResumeLayout(False)
        Me.FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.PerformLayout()
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.ResumeLayout(False)
        Me.FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip.PerformLayout()
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.ResumeLayout(False)
        Me.FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents LedgerVoucherTBLBindingSource As BindingSource
    Friend WithEvents LedgerVoucherTBLTableAdapter As DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerVoucherTBLBindingNavigator As BindingNavigator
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
    Friend WithEvents LedgerVoucherTBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents BranchHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter
    Friend WithEvents LedgerVoucherTBLDataGridView As DataGridView
    Friend WithEvents BranchCmb As ComboBox
    Friend WithEvents AccountCmb As ComboBox
    Friend WithEvents StatusCmb As ComboBox
    Friend WithEvents BranchHeadTblBindingSource As BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents ShowBtn As Button
    Friend WithEvents FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip As ToolStrip
    Friend WithEvents LedSinBranchToolStripLabel As ToolStripLabel
    Friend WithEvents LedSinBranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedSinVoucherTypeToolStripLabel As ToolStripLabel
    Friend WithEvents LedSinVoucherTypeToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedSinDebitLedgerToolStripLabel As ToolStripLabel
    Friend WithEvents LedSinDebitLedgerToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedPaymentStatusToolStripLabel As ToolStripLabel
    Friend WithEvents LedPaymentStatusToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByLedSinBranchLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton As ToolStripButton
    Friend WithEvents FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip As ToolStrip
    Friend WithEvents LedSinBranchToolStripLabel1 As ToolStripLabel
    Friend WithEvents LedSinBranchToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents LedSinVoucherTypeToolStripLabel1 As ToolStripLabel
    Friend WithEvents LedSinVoucherTypeToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents LedSinCreditLedgerToolStripLabel As ToolStripLabel
    Friend WithEvents LedSinCreditLedgerToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedPaymentStatusToolStripLabel1 As ToolStripLabel
    Friend WithEvents LedPaymentStatusToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents FillByLedSinBranchLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton As ToolStripButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents SaveBtn As Button
    Friend WithEvents FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStrip As ToolStrip
    Friend WithEvents LedSinVoucherTypeToolStripLabel2 As ToolStripLabel
    Friend WithEvents LedSinVoucherTypeToolStripTextBox2 As ToolStripTextBox
    Friend WithEvents LedSinCreditLedgerToolStripLabel1 As ToolStripLabel
    Friend WithEvents LedSinCreditLedgerToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents LedPaymentStatusToolStripLabel2 As ToolStripLabel
    Friend WithEvents LedPaymentStatusToolStripTextBox2 As ToolStripTextBox
    Friend WithEvents FillByLedSinVoucherTypeLedSinCreditLedgerLedPaymentStatusPAYMENTToolStripButton As ToolStripButton
    Friend WithEvents ToolStripSplitButton1 As ToolStripSplitButton
    Friend WithEvents FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStrip As ToolStrip
    Friend WithEvents LedSinVoucherTypeToolStripLabel3 As ToolStripLabel
    Friend WithEvents LedSinVoucherTypeToolStripTextBox3 As ToolStripTextBox
    Friend WithEvents LedSinDebitLedgerToolStripLabel1 As ToolStripLabel
    Friend WithEvents LedSinDebitLedgerToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents LedPaymentStatusToolStripLabel3 As ToolStripLabel
    Friend WithEvents LedPaymentStatusToolStripTextBox3 As ToolStripTextBox
    Friend WithEvents FillByLedSinVoucherTypeLedSinDebitLedgerLedPaymentStatusRECEIPTToolStripButton As ToolStripButton
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button5 As Button
    Friend WithEvents TittleHead As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents B As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button94 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewComboBoxColumn
End Class
