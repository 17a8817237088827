Partial Class ExpiryReportFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim BatchPackingDateLabel As System.Windows.Forms.Label
        Dim BatchItemBarcodeLabel As System.Windows.Forms.Label
        Dim BatchItemCodeLabel As System.Windows.Forms.Label
        Dim BatchItemNameOlangLabel As System.Windows.Forms.Label
        Dim BatchItemNameLabel As System.Windows.Forms.Label
        Dim BatchExpiryLabel As System.Windows.Forms.Label
        Dim BatchCodeLabel As System.Windows.Forms.Label
        Dim BatchIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExpiryReportFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.BatchHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BatchHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.BatchHeadBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.BatchHeadBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.AvailableQtyEntered = New System.Windows.Forms.TextBox()
        Me.EnterdQty = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BatchPackingDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.BatchIDTextBox = New System.Windows.Forms.TextBox()
        Me.BatchItemBarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.BatchItemCodeTextBox = New System.Windows.Forms.TextBox()
        Me.BatchItemNameOlangTextBox = New System.Windows.Forms.TextBox()
        Me.BatchItemNameTextBox = New System.Windows.Forms.TextBox()
        Me.BatchExpiryDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.BatchCodeTextBox = New System.Windows.Forms.TextBox()
        Me.AvailableQtyTxt = New System.Windows.Forms.Label()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.BatchHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchPackingDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchMRP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchAvailableQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.StkOutTxt = New System.Windows.Forms.TextBox()
        Me.StkInTxt = New System.Windows.Forms.TextBox()
        Me.TransactionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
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
        Me.MBatchStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MUnitConvStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDestinationBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTransactionBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MProcessStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MBatchPackingDt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MItemDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImportingReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MPartyItemReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MWarranty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCountryOfOrigin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCustomize1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCustomize2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCustomize3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImportVoucher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImportVoucherNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImportVoucherReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MImportVoucherDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MStkLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.StockClassCmb = New System.Windows.Forms.ComboBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.NewDate = New System.Windows.Forms.DateTimePicker()
        Me.BranchCmb = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.ViewReport = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button29 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        BatchPackingDateLabel = New System.Windows.Forms.Label()
        BatchItemBarcodeLabel = New System.Windows.Forms.Label()
        BatchItemCodeLabel = New System.Windows.Forms.Label()
        BatchItemNameOlangLabel = New System.Windows.Forms.Label()
        BatchItemNameLabel = New System.Windows.Forms.Label()
        BatchExpiryLabel = New System.Windows.Forms.Label()
        BatchCodeLabel = New System.Windows.Forms.Label()
        BatchIDLabel = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchHeadBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BatchHeadBindingNavigator.SuspendLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BatchHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'BatchPackingDateLabel
        BatchPackingDateLabel.AutoSize = True
        BatchPackingDateLabel.Location = New System.Drawing.Point(41, 214)
        BatchPackingDateLabel.Name = "BatchPackingDateLabel"
        BatchPackingDateLabel.Size = New System.Drawing.Size(106, 13)
        BatchPackingDateLabel.TabIndex = 14
        BatchPackingDateLabel.Text = "Batch Packing Date:"
        'BatchItemBarcodeLabel
        BatchItemBarcodeLabel.AutoSize = True
        BatchItemBarcodeLabel.Location = New System.Drawing.Point(24, 186)
        BatchItemBarcodeLabel.Name = "BatchItemBarcodeLabel"
        BatchItemBarcodeLabel.Size = New System.Drawing.Size(104, 13)
        BatchItemBarcodeLabel.TabIndex = 12
        BatchItemBarcodeLabel.Text = "Batch Item Barcode:"
        'BatchItemCodeLabel
        BatchItemCodeLabel.AutoSize = True
        BatchItemCodeLabel.Location = New System.Drawing.Point(24, 160)
        BatchItemCodeLabel.Name = "BatchItemCodeLabel"
        BatchItemCodeLabel.Size = New System.Drawing.Size(89, 13)
        BatchItemCodeLabel.TabIndex = 10
        BatchItemCodeLabel.Text = "Batch Item Code:"
        'BatchItemNameOlangLabel
        BatchItemNameOlangLabel.AutoSize = True
        BatchItemNameOlangLabel.Location = New System.Drawing.Point(24, 134)
        BatchItemNameOlangLabel.Name = "BatchItemNameOlangLabel"
        BatchItemNameOlangLabel.Size = New System.Drawing.Size(123, 13)
        BatchItemNameOlangLabel.TabIndex = 8
        BatchItemNameOlangLabel.Text = "Batch Item Name Olang:"
        'BatchItemNameLabel
        BatchItemNameLabel.AutoSize = True
        BatchItemNameLabel.Location = New System.Drawing.Point(24, 108)
        BatchItemNameLabel.Name = "BatchItemNameLabel"
        BatchItemNameLabel.Size = New System.Drawing.Size(92, 13)
        BatchItemNameLabel.TabIndex = 6
        BatchItemNameLabel.Text = "Batch Item Name:"
        'BatchExpiryLabel
        BatchExpiryLabel.AutoSize = True
        BatchExpiryLabel.Location = New System.Drawing.Point(24, 83)
        BatchExpiryLabel.Name = "BatchExpiryLabel"
        BatchExpiryLabel.Size = New System.Drawing.Size(69, 13)
        BatchExpiryLabel.TabIndex = 4
        BatchExpiryLabel.Text = "Batch Expiry:"
        'BatchCodeLabel
        BatchCodeLabel.AutoSize = True
        BatchCodeLabel.Location = New System.Drawing.Point(24, 56)
        BatchCodeLabel.Name = "BatchCodeLabel"
        BatchCodeLabel.Size = New System.Drawing.Size(66, 13)
        BatchCodeLabel.TabIndex = 2
        BatchCodeLabel.Text = "Batch Code:"
        'BatchIDLabel
        BatchIDLabel.AutoSize = True
        BatchIDLabel.Location = New System.Drawing.Point(24, 30)
        BatchIDLabel.Name = "BatchIDLabel"
        BatchIDLabel.Size = New System.Drawing.Size(52, 13)
        BatchIDLabel.TabIndex = 0
        BatchIDLabel.Text = "Batch ID:"
        'DordaFenDBDataSet
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'BatchHeadBindingSource
        Me.BatchHeadBindingSource.DataMember = "BatchHead"
        Me.BatchHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        'BatchHeadTableAdapter
        Me.BatchHeadTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BatchHeadTableAdapter = Me.BatchHeadTableAdapter
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Me.BranchHeadTblTableAdapter
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTBLTableAdapter = Nothing
        Me.TableAdapterManager.CusTAndCTableAdapter = Nothing
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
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
        'BranchHeadTblTableAdapter
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        'BatchHeadBindingNavigator
        Me.BatchHeadBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BatchHeadBindingNavigator.BindingSource = Me.BatchHeadBindingSource
        Me.BatchHeadBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BatchHeadBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BatchHeadBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BatchHeadBindingNavigatorSaveItem})
        Me.BatchHeadBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BatchHeadBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BatchHeadBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BatchHeadBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BatchHeadBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BatchHeadBindingNavigator.Name = "BatchHeadBindingNavigator"
        Me.BatchHeadBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BatchHeadBindingNavigator.Size = New System.Drawing.Size(1033, 25)
        Me.BatchHeadBindingNavigator.TabIndex = 0
        Me.BatchHeadBindingNavigator.Text = "BindingNavigator1"
        Me.BatchHeadBindingNavigator.Visible = False
        'BindingNavigatorAddNewItem
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        'BindingNavigatorCountItem
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        'BindingNavigatorDeleteItem
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        'BindingNavigatorMoveFirstItem
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        'BindingNavigatorMovePreviousItem
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        'BindingNavigatorSeparator
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorPositionItem
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        'BindingNavigatorSeparator1
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorMoveNextItem
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        'BindingNavigatorMoveLastItem
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        'BindingNavigatorSeparator2
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        'BatchHeadBindingNavigatorSaveItem
        Me.BatchHeadBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BatchHeadBindingNavigatorSaveItem.Image = CType(resources.GetObject("BatchHeadBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BatchHeadBindingNavigatorSaveItem.Name = "BatchHeadBindingNavigatorSaveItem"
        Me.BatchHeadBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BatchHeadBindingNavigatorSaveItem.Text = "Save Data"
        'BranchHeadTblBindingSource
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.AvailableQtyEntered)
        Me.GroupBox2.Controls.Add(Me.EnterdQty)
        Me.GroupBox2.Location = New System.Drawing.Point(1242, 195)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(121, 20)
        Me.GroupBox2.TabIndex = 374
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        'AvailableQtyEntered
        Me.AvailableQtyEntered.Enabled = False
        Me.AvailableQtyEntered.Location = New System.Drawing.Point(21, 40)
        Me.AvailableQtyEntered.Name = "AvailableQtyEntered"
        Me.AvailableQtyEntered.Size = New System.Drawing.Size(107, 20)
        Me.AvailableQtyEntered.TabIndex = 367
        'EnterdQty
        Me.EnterdQty.Enabled = False
        Me.EnterdQty.Location = New System.Drawing.Point(21, 14)
        Me.EnterdQty.Name = "EnterdQty"
        Me.EnterdQty.Size = New System.Drawing.Size(107, 20)
        Me.EnterdQty.TabIndex = 366
        'Panel2
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(-9, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1242, 45)
        Me.Panel2.TabIndex = 369
        'Button5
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
        'TittleHead
        Me.TittleHead.AutoSize = True
        Me.TittleHead.BackColor = System.Drawing.Color.Transparent
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(60, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(137, 24)
        Me.TittleHead.TabIndex = 45
        Me.TittleHead.Text = "Expiry Report"
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Button4
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1148, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 45)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        'GroupBox1
        Me.GroupBox1.Controls.Add(BatchPackingDateLabel)
        Me.GroupBox1.Controls.Add(Me.BatchPackingDateDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.BatchIDTextBox)
        Me.GroupBox1.Controls.Add(Me.BatchItemBarcodeTextBox)
        Me.GroupBox1.Controls.Add(BatchItemBarcodeLabel)
        Me.GroupBox1.Controls.Add(Me.BatchItemCodeTextBox)
        Me.GroupBox1.Controls.Add(BatchItemCodeLabel)
        Me.GroupBox1.Controls.Add(Me.BatchItemNameOlangTextBox)
        Me.GroupBox1.Controls.Add(BatchItemNameOlangLabel)
        Me.GroupBox1.Controls.Add(Me.BatchItemNameTextBox)
        Me.GroupBox1.Controls.Add(BatchItemNameLabel)
        Me.GroupBox1.Controls.Add(Me.BatchExpiryDateTimePicker)
        Me.GroupBox1.Controls.Add(BatchExpiryLabel)
        Me.GroupBox1.Controls.Add(Me.BatchCodeTextBox)
        Me.GroupBox1.Controls.Add(BatchCodeLabel)
        Me.GroupBox1.Controls.Add(BatchIDLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(1247, 221)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(139, 16)
        Me.GroupBox1.TabIndex = 373
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        'BatchPackingDateDateTimePicker
        ' Mono's Binding constructor drops formattingEnabled; set again so a NULL date is skipped for this
        ' control instead of stopping the push to every BatchHead control.
        Me.BatchPackingDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BatchHeadBindingSource, "BatchPackingDate", True) With {.FormattingEnabled = True})
        Me.BatchPackingDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.BatchPackingDateDateTimePicker.Location = New System.Drawing.Point(153, 210)
        Me.BatchPackingDateDateTimePicker.Name = "BatchPackingDateDateTimePicker"
        Me.BatchPackingDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.BatchPackingDateDateTimePicker.TabIndex = 15
        'BatchIDTextBox
        Me.BatchIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BatchHeadBindingSource, "BatchID", True))
        Me.BatchIDTextBox.Location = New System.Drawing.Point(153, 27)
        Me.BatchIDTextBox.Name = "BatchIDTextBox"
        Me.BatchIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BatchIDTextBox.TabIndex = 1
        'BatchItemBarcodeTextBox
        Me.BatchItemBarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BatchHeadBindingSource, "BatchItemBarcode", True))
        Me.BatchItemBarcodeTextBox.Location = New System.Drawing.Point(153, 183)
        Me.BatchItemBarcodeTextBox.Name = "BatchItemBarcodeTextBox"
        Me.BatchItemBarcodeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BatchItemBarcodeTextBox.TabIndex = 13
        'BatchItemCodeTextBox
        Me.BatchItemCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BatchHeadBindingSource, "BatchItemCode", True))
        Me.BatchItemCodeTextBox.Location = New System.Drawing.Point(153, 157)
        Me.BatchItemCodeTextBox.Name = "BatchItemCodeTextBox"
        Me.BatchItemCodeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BatchItemCodeTextBox.TabIndex = 11
        'BatchItemNameOlangTextBox
        Me.BatchItemNameOlangTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BatchHeadBindingSource, "BatchItemNameOlang", True))
        Me.BatchItemNameOlangTextBox.Location = New System.Drawing.Point(153, 131)
        Me.BatchItemNameOlangTextBox.Name = "BatchItemNameOlangTextBox"
        Me.BatchItemNameOlangTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BatchItemNameOlangTextBox.TabIndex = 9
        'BatchItemNameTextBox
        Me.BatchItemNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BatchHeadBindingSource, "BatchItemName", True))
        Me.BatchItemNameTextBox.Location = New System.Drawing.Point(153, 105)
        Me.BatchItemNameTextBox.Name = "BatchItemNameTextBox"
        Me.BatchItemNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BatchItemNameTextBox.TabIndex = 7
        'BatchExpiryDateTimePicker
        ' Mono's Binding constructor drops formattingEnabled; set again so a NULL date is skipped for this
        ' control instead of stopping the push to every BatchHead control.
        Me.BatchExpiryDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BatchHeadBindingSource, "BatchExpiry", True) With {.FormattingEnabled = True})
        Me.BatchExpiryDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.BatchExpiryDateTimePicker.Location = New System.Drawing.Point(153, 79)
        Me.BatchExpiryDateTimePicker.Name = "BatchExpiryDateTimePicker"
        Me.BatchExpiryDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.BatchExpiryDateTimePicker.TabIndex = 5
        'BatchCodeTextBox
        Me.BatchCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BatchHeadBindingSource, "BatchCode", True))
        Me.BatchCodeTextBox.Location = New System.Drawing.Point(153, 53)
        Me.BatchCodeTextBox.Name = "BatchCodeTextBox"
        Me.BatchCodeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BatchCodeTextBox.TabIndex = 3
        'AvailableQtyTxt
        Me.AvailableQtyTxt.BackColor = System.Drawing.Color.Black
        Me.AvailableQtyTxt.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvailableQtyTxt.ForeColor = System.Drawing.Color.Lime
        Me.AvailableQtyTxt.Location = New System.Drawing.Point(102, 343)
        Me.AvailableQtyTxt.Name = "AvailableQtyTxt"
        Me.AvailableQtyTxt.Size = New System.Drawing.Size(157, 23)
        Me.AvailableQtyTxt.TabIndex = 364
        Me.AvailableQtyTxt.Text = "0"
        Me.AvailableQtyTxt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'ItemSearchModeComboBox
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.Color.Turquoise
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Item Name Search", "Item Code Search", "Barcode Scan", "Def Language Search", "Batch Code Search"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(711, 53)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(148, 21)
        Me.ItemSearchModeComboBox.TabIndex = 362
        'SearchText2
        Me.SearchText2.BackColor = System.Drawing.SystemColors.Control
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.SearchText2.Location = New System.Drawing.Point(315, 48)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(554, 32)
        Me.SearchText2.TabIndex = 361
        'BatchHeadDataGridView
        Me.BatchHeadDataGridView.AllowUserToAddRows = False
        Me.BatchHeadDataGridView.AllowUserToDeleteRows = False
        Me.BatchHeadDataGridView.AutoGenerateColumns = False
        Me.BatchHeadDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.BatchHeadDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BatchHeadDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.BatchHeadDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.BatchHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BatchHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.BatchPackingDate, Me.BatchMRP, Me.BatchAvailableQty})
        Me.BatchHeadDataGridView.DataSource = Me.BatchHeadBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BatchHeadDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.BatchHeadDataGridView.Location = New System.Drawing.Point(270, 86)
        Me.BatchHeadDataGridView.Name = "BatchHeadDataGridView"
        Me.BatchHeadDataGridView.ReadOnly = True
        Me.BatchHeadDataGridView.RowHeadersVisible = False
        Me.BatchHeadDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BatchHeadDataGridView.Size = New System.Drawing.Size(951, 475)
        Me.BatchHeadDataGridView.TabIndex = 0
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "BatchItemCode"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 250
        'DataGridViewTextBoxColumn4
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "BatchItemName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 250
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BatchCode"
        Me.DataGridViewTextBoxColumn2.HeaderText = "BatchCode"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 130
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "BatchExpiry"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Expiry Date"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        'BatchPackingDate
        Me.BatchPackingDate.DataPropertyName = "BatchPackingDate"
        Me.BatchPackingDate.HeaderText = "Prod Date"
        Me.BatchPackingDate.Name = "BatchPackingDate"
        Me.BatchPackingDate.ReadOnly = True
        'BatchMRP
        Me.BatchMRP.DataPropertyName = "BatchMRP"
        Me.BatchMRP.HeaderText = "BatchMRP"
        Me.BatchMRP.Name = "BatchMRP"
        Me.BatchMRP.ReadOnly = True
        Me.BatchMRP.Visible = False
        'BatchAvailableQty
        Me.BatchAvailableQty.DataPropertyName = "BatchAvailableQty"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "N3"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.BatchAvailableQty.DefaultCellStyle = DataGridViewCellStyle2
        Me.BatchAvailableQty.HeaderText = "Stock"
        Me.BatchAvailableQty.Name = "BatchAvailableQty"
        Me.BatchAvailableQty.ReadOnly = True
        Me.BatchAvailableQty.Width = 80
        'BindingNavigator1
        Me.BindingNavigator1.AddNewItem = Me.ToolStripButton1
        Me.BindingNavigator1.BindingSource = Me.BatchHeadBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel1
        Me.BindingNavigator1.DeleteItem = Me.ToolStripButton2
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton7})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.ToolStripButton3
        Me.BindingNavigator1.MoveLastItem = Me.ToolStripButton6
        Me.BindingNavigator1.MoveNextItem = Me.ToolStripButton5
        Me.BindingNavigator1.MovePreviousItem = Me.ToolStripButton4
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox1
        Me.BindingNavigator1.Size = New System.Drawing.Size(1033, 25)
        Me.BindingNavigator1.TabIndex = 372
        Me.BindingNavigator1.Text = "BindingNavigator1"
        Me.BindingNavigator1.Visible = False
        'ToolStripButton1
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Add new"
        'ToolStripLabel1
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel1.Text = "of {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        'ToolStripButton2
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Delete"
        'ToolStripButton3
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Move first"
        'ToolStripButton4
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Move previous"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        'ToolStripTextBox1
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        'ToolStripButton5
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Move next"
        'ToolStripButton6
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Move last"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        'ToolStripButton7
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "Save Data"
        'Panel3
        Me.Panel3.BackColor = System.Drawing.Color.Teal
        Me.Panel3.Controls.Add(Me.RadioButton2)
        Me.Panel3.Controls.Add(Me.RadioButton1)
        Me.Panel3.Controls.Add(Me.Button6)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Controls.Add(Me.DateTimePicker1)
        Me.Panel3.Controls.Add(Me.AvailableQtyTxt)
        Me.Panel3.Controls.Add(Me.StockClassCmb)
        Me.Panel3.Controls.Add(Me.Button12)
        Me.Panel3.Controls.Add(Me.NewDate)
        Me.Panel3.Controls.Add(Me.BranchCmb)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Controls.Add(Me.Button11)
        Me.Panel3.Controls.Add(Me.ViewReport)
        Me.Panel3.Controls.Add(Me.GroupBox5)
        Me.Panel3.Location = New System.Drawing.Point(-3, 43)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(267, 542)
        Me.Panel3.TabIndex = 370
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.StkOutTxt)
        Me.GroupBox5.Controls.Add(Me.StkInTxt)
        Me.GroupBox5.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.GroupBox5.Location = New System.Drawing.Point(36, 344)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(24, 16)
        Me.GroupBox5.TabIndex = 397
        Me.GroupBox5.TabStop = False
        'StkOutTxt
        Me.StkOutTxt.Location = New System.Drawing.Point(312, 121)
        Me.StkOutTxt.Name = "StkOutTxt"
        Me.StkOutTxt.Size = New System.Drawing.Size(75, 20)
        Me.StkOutTxt.TabIndex = 393
        'StkInTxt
        Me.StkInTxt.Location = New System.Drawing.Point(231, 121)
        Me.StkInTxt.Name = "StkInTxt"
        Me.StkInTxt.Size = New System.Drawing.Size(75, 20)
        Me.StkInTxt.TabIndex = 392
        'TransactionsTBLDataGridView
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewButtonColumn1, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.MBatchStatus, Me.MUnitConvStatus, Me.MDestinationBranch, Me.MTransactionBranch, Me.MProcessStatus, Me.MBatchPackingDt, Me.MItemDescription, Me.MImportingReference, Me.MPartyItemReference, Me.MWarranty, Me.MCountryOfOrigin, Me.MCustomize1, Me.MCustomize2, Me.MCustomize3, Me.MImportVoucher, Me.MImportVoucherNo, Me.MImportVoucherReference, Me.MImportVoucherDate, Me.MStkLocation})
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(6, 19)
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(379, 96)
        Me.TransactionsTBLDataGridView.TabIndex = 338
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "MID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MVoucherName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "MVoucherName"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        'DataGridViewTextBoxColumn7
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MVoucherType"
        Me.DataGridViewTextBoxColumn7.HeaderText = "MVoucherType"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        'DataGridViewTextBoxColumn8
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MInvNo"
        Me.DataGridViewTextBoxColumn8.HeaderText = "MInvNo"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        'DataGridViewTextBoxColumn9
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn9.HeaderText = "MParty"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        'DataGridViewTextBoxColumn10
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "MTaxNo"
        Me.DataGridViewTextBoxColumn10.HeaderText = "MTaxNo"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        'DataGridViewTextBoxColumn11
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "MReference"
        Me.DataGridViewTextBoxColumn11.HeaderText = "MReference"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        'DataGridViewTextBoxColumn12
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "MDate"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn12.HeaderText = "MDate"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        'DataGridViewTextBoxColumn13
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "MTime"
        DataGridViewCellStyle4.Format = "t"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn13.HeaderText = "MTime"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        'DataGridViewTextBoxColumn14
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "MPriceList"
        Me.DataGridViewTextBoxColumn14.HeaderText = "MPriceList"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        'DataGridViewTextBoxColumn15
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "MEmployee"
        Me.DataGridViewTextBoxColumn15.HeaderText = "MEmployee"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        'DataGridViewTextBoxColumn16
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "MMop"
        Me.DataGridViewTextBoxColumn16.HeaderText = "MMop"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        'DataGridViewTextBoxColumn17
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "MUser"
        Me.DataGridViewTextBoxColumn17.HeaderText = "MUser"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        'DataGridViewTextBoxColumn18
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "MBranch"
        Me.DataGridViewTextBoxColumn18.HeaderText = "MBranch"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        'DataGridViewTextBoxColumn19
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "MSlNo"
        Me.DataGridViewTextBoxColumn19.HeaderText = "MSlNo"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        'DataGridViewTextBoxColumn20
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn20.HeaderText = "MItemName"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        'DataGridViewTextBoxColumn21
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "MItemNameOthLang"
        Me.DataGridViewTextBoxColumn21.HeaderText = "MItemNameOthLang"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        'DataGridViewTextBoxColumn22
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn22.HeaderText = "MItemCode"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        'DataGridViewTextBoxColumn23
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "MBarcode"
        Me.DataGridViewTextBoxColumn23.HeaderText = "MBarcode"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        'DataGridViewTextBoxColumn24
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "MModeOfItem"
        Me.DataGridViewTextBoxColumn24.HeaderText = "MModeOfItem"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        'DataGridViewTextBoxColumn25
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn25.HeaderText = "MUnit"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        'DataGridViewTextBoxColumn26
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "MCategory"
        Me.DataGridViewTextBoxColumn26.HeaderText = "MCategory"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        'DataGridViewTextBoxColumn27
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "MManufacturer"
        Me.DataGridViewTextBoxColumn27.HeaderText = "MManufacturer"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        'DataGridViewTextBoxColumn28
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "MRack"
        Me.DataGridViewTextBoxColumn28.HeaderText = "MRack"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        'DataGridViewButtonColumn1
        Me.DataGridViewButtonColumn1.DataPropertyName = "MBatchCode"
        Me.DataGridViewButtonColumn1.HeaderText = "MBatchCode"
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        'DataGridViewTextBoxColumn29
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "MBatchExpiry"
        Me.DataGridViewTextBoxColumn29.HeaderText = "MBatchExpiry"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        'DataGridViewTextBoxColumn30
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "MTaxClass"
        Me.DataGridViewTextBoxColumn30.HeaderText = "MTaxClass"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        'DataGridViewTextBoxColumn31
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "MTaxPer"
        Me.DataGridViewTextBoxColumn31.HeaderText = "MTaxPer"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        'DataGridViewTextBoxColumn32
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "MQty"
        Me.DataGridViewTextBoxColumn32.HeaderText = "MQty"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        'DataGridViewTextBoxColumn33
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "MQtyIN"
        Me.DataGridViewTextBoxColumn33.HeaderText = "MQtyIN"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        'DataGridViewTextBoxColumn34
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "MQtyOUT"
        Me.DataGridViewTextBoxColumn34.HeaderText = "MQtyOUT"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        'DataGridViewTextBoxColumn35
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "MRate"
        Me.DataGridViewTextBoxColumn35.HeaderText = "MRate"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        'DataGridViewTextBoxColumn36
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "MDiscountPercPerItem"
        Me.DataGridViewTextBoxColumn36.HeaderText = "MDiscountPercPerItem"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        'DataGridViewTextBoxColumn37
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "MDiscAmtPerItem"
        Me.DataGridViewTextBoxColumn37.HeaderText = "MDiscAmtPerItem"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        'DataGridViewTextBoxColumn38
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "MTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn38.HeaderText = "MTaxableRatePerItem"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        'DataGridViewTextBoxColumn39
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "MTaxRatePerItem"
        Me.DataGridViewTextBoxColumn39.HeaderText = "MTaxRatePerItem"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        'DataGridViewTextBoxColumn40
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "MTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn40.HeaderText = "MTaxableRateWithTax"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        'DataGridViewTextBoxColumn41
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "MSgstPer"
        Me.DataGridViewTextBoxColumn41.HeaderText = "MSgstPer"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        'DataGridViewTextBoxColumn42
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "MSgstAmtTotal"
        Me.DataGridViewTextBoxColumn42.HeaderText = "MSgstAmtTotal"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        'DataGridViewTextBoxColumn43
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "MCgstPer"
        Me.DataGridViewTextBoxColumn43.HeaderText = "MCgstPer"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        'DataGridViewTextBoxColumn44
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "MCgstAmtTotal"
        Me.DataGridViewTextBoxColumn44.HeaderText = "MCgstAmtTotal"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        'DataGridViewTextBoxColumn45
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "MIGstPer"
        Me.DataGridViewTextBoxColumn45.HeaderText = "MIGstPer"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        'DataGridViewTextBoxColumn46
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "MIgstAmtTotal"
        Me.DataGridViewTextBoxColumn46.HeaderText = "MIgstAmtTotal"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        'DataGridViewTextBoxColumn47
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "MCessPer"
        Me.DataGridViewTextBoxColumn47.HeaderText = "MCessPer"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        'DataGridViewTextBoxColumn48
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "MCessAmtTotal"
        Me.DataGridViewTextBoxColumn48.HeaderText = "MCessAmtTotal"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        'DataGridViewTextBoxColumn49
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "MGrandTotal"
        Me.DataGridViewTextBoxColumn49.HeaderText = "MGrandTotal"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        'DataGridViewTextBoxColumn50
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "MDiscountTotal"
        Me.DataGridViewTextBoxColumn50.HeaderText = "MDiscountTotal"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        'DataGridViewTextBoxColumn51
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "MTaxableTotal"
        Me.DataGridViewTextBoxColumn51.HeaderText = "MTaxableTotal"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        'DataGridViewTextBoxColumn52
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "MTaxTotal"
        Me.DataGridViewTextBoxColumn52.HeaderText = "MTaxTotal"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        'DataGridViewTextBoxColumn53
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "MNetTotal"
        Me.DataGridViewTextBoxColumn53.HeaderText = "MNetTotal"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        'DataGridViewTextBoxColumn54
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "MCostRate"
        Me.DataGridViewTextBoxColumn54.HeaderText = "MCostRate"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        'DataGridViewTextBoxColumn55
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "MSalesRate"
        Me.DataGridViewTextBoxColumn55.HeaderText = "MSalesRate"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        'DataGridViewTextBoxColumn56
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "MWholeSaleRate"
        Me.DataGridViewTextBoxColumn56.HeaderText = "MWholeSaleRate"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        'DataGridViewTextBoxColumn57
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "MMrpRate"
        Me.DataGridViewTextBoxColumn57.HeaderText = "MMrpRate"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        'DataGridViewTextBoxColumn58
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "MProfitPerQty"
        Me.DataGridViewTextBoxColumn58.HeaderText = "MProfitPerQty"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        'DataGridViewTextBoxColumn59
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "MProfitTotal"
        Me.DataGridViewTextBoxColumn59.HeaderText = "MProfitTotal"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        'DataGridViewTextBoxColumn60
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "MLineDescription"
        Me.DataGridViewTextBoxColumn60.HeaderText = "MLineDescription"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        'DataGridViewTextBoxColumn61
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "MProcessingStatus"
        Me.DataGridViewTextBoxColumn61.HeaderText = "MProcessingStatus"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        'MBatchStatus
        Me.MBatchStatus.DataPropertyName = "MBatchStatus"
        Me.MBatchStatus.HeaderText = "MBatchStatus"
        Me.MBatchStatus.Name = "MBatchStatus"
        'MUnitConvStatus
        Me.MUnitConvStatus.DataPropertyName = "MUnitConvStatus"
        Me.MUnitConvStatus.HeaderText = "MUnitConvStatus"
        Me.MUnitConvStatus.Name = "MUnitConvStatus"
        'MDestinationBranch
        Me.MDestinationBranch.DataPropertyName = "MDestinationBranch"
        Me.MDestinationBranch.HeaderText = "MDestinationBranch"
        Me.MDestinationBranch.Name = "MDestinationBranch"
        'MTransactionBranch
        Me.MTransactionBranch.DataPropertyName = "MTransactionBranch"
        Me.MTransactionBranch.HeaderText = "MTransactionBranch"
        Me.MTransactionBranch.Name = "MTransactionBranch"
        'MProcessStatus
        Me.MProcessStatus.DataPropertyName = "MProcessStatus"
        Me.MProcessStatus.HeaderText = "MProcessStatus"
        Me.MProcessStatus.Name = "MProcessStatus"
        'MBatchPackingDt
        Me.MBatchPackingDt.DataPropertyName = "MBatchPackingDt"
        Me.MBatchPackingDt.HeaderText = "MBatchPackingDt"
        Me.MBatchPackingDt.Name = "MBatchPackingDt"
        'MItemDescription
        Me.MItemDescription.DataPropertyName = "MItemDescription"
        Me.MItemDescription.HeaderText = "MItemDescription"
        Me.MItemDescription.Name = "MItemDescription"
        'MImportingReference
        Me.MImportingReference.DataPropertyName = "MImportingReference"
        Me.MImportingReference.HeaderText = "MImportingReference"
        Me.MImportingReference.Name = "MImportingReference"
        'MPartyItemReference
        Me.MPartyItemReference.DataPropertyName = "MPartyItemReference"
        Me.MPartyItemReference.HeaderText = "MPartyItemReference"
        Me.MPartyItemReference.Name = "MPartyItemReference"
        'MWarranty
        Me.MWarranty.DataPropertyName = "MWarranty"
        Me.MWarranty.HeaderText = "MWarranty"
        Me.MWarranty.Name = "MWarranty"
        'MCountryOfOrigin
        Me.MCountryOfOrigin.DataPropertyName = "MCountryOfOrigin"
        Me.MCountryOfOrigin.HeaderText = "MCountryOfOrigin"
        Me.MCountryOfOrigin.Name = "MCountryOfOrigin"
        'MCustomize1
        Me.MCustomize1.DataPropertyName = "MCustomize1"
        Me.MCustomize1.HeaderText = "MCustomize1"
        Me.MCustomize1.Name = "MCustomize1"
        'MCustomize2
        Me.MCustomize2.DataPropertyName = "MCustomize2"
        Me.MCustomize2.HeaderText = "MCustomize2"
        Me.MCustomize2.Name = "MCustomize2"
        'MCustomize3
        Me.MCustomize3.DataPropertyName = "MCustomize3"
        Me.MCustomize3.HeaderText = "MCustomize3"
        Me.MCustomize3.Name = "MCustomize3"
        'MImportVoucher
        Me.MImportVoucher.DataPropertyName = "MImportVoucher"
        Me.MImportVoucher.HeaderText = "MImportVoucher"
        Me.MImportVoucher.Name = "MImportVoucher"
        'MImportVoucherNo
        Me.MImportVoucherNo.DataPropertyName = "MImportVoucherNo"
        Me.MImportVoucherNo.HeaderText = "MImportVoucherNo"
        Me.MImportVoucherNo.Name = "MImportVoucherNo"
        'MImportVoucherReference
        Me.MImportVoucherReference.DataPropertyName = "MImportVoucherReference"
        Me.MImportVoucherReference.HeaderText = "MImportVoucherReference"
        Me.MImportVoucherReference.Name = "MImportVoucherReference"
        'MImportVoucherDate
        Me.MImportVoucherDate.DataPropertyName = "MImportVoucherDate"
        Me.MImportVoucherDate.HeaderText = "MImportVoucherDate"
        Me.MImportVoucherDate.Name = "MImportVoucherDate"
        'MStkLocation
        Me.MStkLocation.DataPropertyName = "MStkLocation"
        Me.MStkLocation.HeaderText = "MStkLocation"
        Me.MStkLocation.Name = "MStkLocation"
        'TransactionsTBLBindingSource
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        'RadioButton2
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(123, 458)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(135, 25)
        Me.RadioButton2.TabIndex = 392
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Stock Abailable Batches"
        Me.RadioButton2.UseVisualStyleBackColor = True
        'RadioButton1
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(11, 458)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(108, 25)
        Me.RadioButton1.TabIndex = 377
        Me.RadioButton1.Text = "     All Batches       "
        Me.RadioButton1.UseVisualStyleBackColor = True
        'Button6
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(207, 368)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(52, 21)
        Me.Button6.TabIndex = 391
        Me.Button6.Text = "Refresh"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        'Button3
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(11, 343)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(91, 23)
        Me.Button3.TabIndex = 390
        Me.Button3.Text = "Stock On Hand"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(11, 435)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 19)
        Me.Button1.TabIndex = 389
        Me.Button1.Text = "Date"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        'DateTimePicker1
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(102, 435)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(157, 20)
        Me.DateTimePicker1.TabIndex = 388
        'StockClassCmb
        Me.StockClassCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StockClassCmb.FormattingEnabled = True
        Me.StockClassCmb.Items.AddRange(New Object() {"Expiry Date", "Production Date"})
        Me.StockClassCmb.Location = New System.Drawing.Point(102, 391)
        Me.StockClassCmb.Name = "StockClassCmb"
        Me.StockClassCmb.Size = New System.Drawing.Size(157, 21)
        Me.StockClassCmb.TabIndex = 383
        'Button12
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(11, 414)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(91, 19)
        Me.Button12.TabIndex = 387
        Me.Button12.Text = "Date"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        'NewDate
        Me.NewDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.NewDate.Location = New System.Drawing.Point(102, 414)
        Me.NewDate.Name = "NewDate"
        Me.NewDate.Size = New System.Drawing.Size(157, 20)
        Me.NewDate.TabIndex = 381
        'BranchCmb
        Me.BranchCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCmb.FormattingEnabled = True
        Me.BranchCmb.Location = New System.Drawing.Point(102, 368)
        Me.BranchCmb.Name = "BranchCmb"
        Me.BranchCmb.Size = New System.Drawing.Size(108, 21)
        Me.BranchCmb.TabIndex = 382
        'Button2
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(11, 391)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 21)
        Me.Button2.TabIndex = 386
        Me.Button2.Text = "Condition"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        'Button11
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(11, 368)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(91, 21)
        Me.Button11.TabIndex = 385
        Me.Button11.Text = "Branch"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        'ViewReport
        Me.ViewReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ViewReport.FlatAppearance.BorderSize = 0
        Me.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReport.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReport.ForeColor = System.Drawing.Color.White
        Me.ViewReport.Location = New System.Drawing.Point(11, 487)
        Me.ViewReport.Name = "ViewReport"
        Me.ViewReport.Size = New System.Drawing.Size(248, 35)
        Me.ViewReport.TabIndex = 384
        Me.ViewReport.Text = "Load Report"
        Me.ViewReport.UseVisualStyleBackColor = False
        'RectangleShape2
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1238, 415)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(16, 75)
        'ShapeContainer1
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1233, 576)
        Me.ShapeContainer1.TabIndex = 375
        Me.ShapeContainer1.TabStop = False
        'Timer1
        Me.Timer1.Interval = 500
        'Button29
        Me.Button29.BackColor = System.Drawing.Color.Teal
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Location = New System.Drawing.Point(270, 48)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(45, 32)
        Me.Button29.TabIndex = 376
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        'PictureBox1
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(270, 48)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(951, 517)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 396
        Me.PictureBox1.TabStop = False
        'Timer2
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        'TransactionsTBLTableAdapter
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        'ExpiryReportFrm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1233, 576)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.BatchHeadDataGridView)
        Me.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.BatchHeadBindingNavigator)
        Me.Controls.Add(Me.SearchText2)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ExpiryReportFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ExpiryReportFrm"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchHeadBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BatchHeadBindingNavigator.ResumeLayout(False)
        Me.BatchHeadBindingNavigator.PerformLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BatchHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
