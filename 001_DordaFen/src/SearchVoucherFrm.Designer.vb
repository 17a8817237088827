Partial Class SearchVoucherFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SearchVoucherFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TransactionSingleTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TransactionSingleTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.TransactionSingleTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TransactionSingleTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSParyt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSRef10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSNetTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.FillByMSVoucherNameMSBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSVoucherNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSVoucherNameMSBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TodayBBtn = New System.Windows.Forms.Button()
        Me.AllBttn = New System.Windows.Forms.Button()
        Me.year1Btn = New System.Windows.Forms.Button()
        Me.YesterdayBtn = New System.Windows.Forms.Button()
        Me.Btb30Day = New System.Windows.Forms.Button()
        Me.Btn7D = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CusRefSearchBTN10 = New System.Windows.Forms.Button()
        Me.CusRefSearchTxt10 = New System.Windows.Forms.TextBox()
        Me.CusRefSearchLBL10 = New System.Windows.Forms.Label()
        Me.CusRefSearchBTN9 = New System.Windows.Forms.Button()
        Me.CusRefSearchTxt9 = New System.Windows.Forms.TextBox()
        Me.CusRefSearchLBL9 = New System.Windows.Forms.Label()
        Me.CusRefSearchBTN8 = New System.Windows.Forms.Button()
        Me.CusRefSearchTxt8 = New System.Windows.Forms.TextBox()
        Me.CusRefSearchLBL8 = New System.Windows.Forms.Label()
        Me.CusRefSearchBTN7 = New System.Windows.Forms.Button()
        Me.CusRefSearchTxt7 = New System.Windows.Forms.TextBox()
        Me.CusRefSearchLBL7 = New System.Windows.Forms.Label()
        Me.CusRefSearchBTN6 = New System.Windows.Forms.Button()
        Me.CusRefSearchTxt6 = New System.Windows.Forms.TextBox()
        Me.CusRefSearchLBL6 = New System.Windows.Forms.Label()
        Me.CusRefSearchBTN5 = New System.Windows.Forms.Button()
        Me.CusRefSearchTxt5 = New System.Windows.Forms.TextBox()
        Me.CusRefSearchLBL5 = New System.Windows.Forms.Label()
        Me.CusRefSearchBTN4 = New System.Windows.Forms.Button()
        Me.CusRefSearchTxt4 = New System.Windows.Forms.TextBox()
        Me.CusRefSearchLBL4 = New System.Windows.Forms.Label()
        Me.CusRefSearchBTN3 = New System.Windows.Forms.Button()
        Me.CusRefSearchTxt3 = New System.Windows.Forms.TextBox()
        Me.CusRefSearchLBL3 = New System.Windows.Forms.Label()
        Me.CusRefSearchBTN2 = New System.Windows.Forms.Button()
        Me.CusRefSearchTxt2 = New System.Windows.Forms.TextBox()
        Me.CusRefSearchLBL2 = New System.Windows.Forms.Label()
        Me.CusRefSearchBTN1 = New System.Windows.Forms.Button()
        Me.CusRefSearchTxt1 = New System.Windows.Forms.TextBox()
        Me.CusRefSearchLBL1 = New System.Windows.Forms.Label()
        Me.DefReferenceBTN = New System.Windows.Forms.Button()
        Me.DefReferenceTxt = New System.Windows.Forms.TextBox()
        Me.DefReferenceLBL = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TodayPic = New System.Windows.Forms.DateTimePicker()
        Me.VCRefHeadDataGridView = New System.Windows.Forms.DataGridView()
        Me.VRID = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.VCRefHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FillByRefToolStrip = New System.Windows.Forms.ToolStrip()
        Me.RefVoucherToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.RefVoucherToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByRefToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSReferenceToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSReferenceToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSReferenceToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSReferenceToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSReferenceBVRToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSVoucherNameToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherNameToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSReferenceToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MSReferenceToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSReferenceBVRToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.VCRefHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.VCRefHeadTableAdapter()
        Me.FillByMSRef1ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSVoucherNameToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherNameToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSRef1ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSRef1ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSRef1ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSRef2ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSVoucherNameToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherNameToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSRef2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSRef2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSRef2ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSRef3ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSVoucherNameToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherNameToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSRef3ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSRef3ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSRef3ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSRef4ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSVoucherNameToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherNameToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSRef4ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSRef4ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSRef4ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSRef5ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox6 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSVoucherNameToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherNameToolStripTextBox6 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSRef5ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSRef5ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSRef5ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSRef6ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox7 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSVoucherNameToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherNameToolStripTextBox7 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSRef6ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSRef6ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSRef6ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSRef7ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox8 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSVoucherNameToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherNameToolStripTextBox8 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSRef7ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSRef7ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSRef7ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSRef8ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel9 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox9 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSVoucherNameToolStripLabel9 = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherNameToolStripTextBox9 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSRef8ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSRef8ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSRef8ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSRef9ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel10 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox10 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSVoucherNameToolStripLabel10 = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherNameToolStripTextBox10 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSRef9ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSRef9ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSRef9ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSRef10ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel11 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox11 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSVoucherNameToolStripLabel11 = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherNameToolStripTextBox11 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSRef10ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSRef10ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSRef10ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OpenBtn = New System.Windows.Forms.Button()
        CType(Me.TransactionSingleTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransactionSingleTBLBindingNavigator.SuspendLayout()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByMSVoucherNameMSBranchToolStrip.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.VCRefHeadDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCRefHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByRefToolStrip.SuspendLayout()
        Me.FillByMSReferenceToolStrip.SuspendLayout()
        Me.FillByMSReferenceBVRToolStrip.SuspendLayout()
        Me.FillByMSRef1ToolStrip.SuspendLayout()
        Me.FillByMSRef2ToolStrip.SuspendLayout()
        Me.FillByMSRef3ToolStrip.SuspendLayout()
        Me.FillByMSRef4ToolStrip.SuspendLayout()
        Me.FillByMSRef5ToolStrip.SuspendLayout()
        Me.FillByMSRef6ToolStrip.SuspendLayout()
        Me.FillByMSRef7ToolStrip.SuspendLayout()
        Me.FillByMSRef8ToolStrip.SuspendLayout()
        Me.FillByMSRef9ToolStrip.SuspendLayout()
        Me.FillByMSRef10ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        'TransactionSingleTBLBindingNavigator
        Me.TransactionSingleTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TransactionSingleTBLBindingNavigator.BindingSource = Me.TransactionSingleTBLBindingSource
        Me.TransactionSingleTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TransactionSingleTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TransactionSingleTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TransactionSingleTBLBindingNavigatorSaveItem})
        Me.TransactionSingleTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TransactionSingleTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TransactionSingleTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TransactionSingleTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TransactionSingleTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TransactionSingleTBLBindingNavigator.Name = "TransactionSingleTBLBindingNavigator"
        Me.TransactionSingleTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TransactionSingleTBLBindingNavigator.Size = New System.Drawing.Size(909, 25)
        Me.TransactionSingleTBLBindingNavigator.TabIndex = 0
        Me.TransactionSingleTBLBindingNavigator.Text = "BindingNavigator1"
        Me.TransactionSingleTBLBindingNavigator.Visible = False
        'BindingNavigatorAddNewItem
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        'TransactionSingleTBLBindingSource
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        'DordaFenDBDataSet
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TransactionSingleTBLBindingNavigatorSaveItem
        Me.TransactionSingleTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("TransactionSingleTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Name = "TransactionSingleTBLBindingNavigatorSaveItem"
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Text = "Save Data"
        'TransactionSingleTBLDataGridView
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.TransactionSingleTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionSingleTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.TransactionSingleTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TransactionSingleTBLDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn114, Me.MSParyt, Me.DataGridViewTextBoxColumn117, Me.MSRef1, Me.MSRef2, Me.MSRef3, Me.MSRef4, Me.MSRef5, Me.MSRef6, Me.MSRef7, Me.MSRef8, Me.MSRef9, Me.MSRef10, Me.MSNetTotal})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionSingleTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(248, 68)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        Me.TransactionSingleTBLDataGridView.ReadOnly = True
        Me.TransactionSingleTBLDataGridView.RowHeadersVisible = False
        Me.TransactionSingleTBLDataGridView.RowHeadersWidth = 51
        Me.TransactionSingleTBLDataGridView.RowTemplate.Height = 35
        Me.TransactionSingleTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(672, 464)
        Me.TransactionSingleTBLDataGridView.TabIndex = 378
        'DataGridViewTextBoxColumn118
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn118.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn118.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.ReadOnly = True
        Me.DataGridViewTextBoxColumn118.Width = 90
        'DataGridViewTextBoxColumn114
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn114.HeaderText = "Vc No."
        Me.DataGridViewTextBoxColumn114.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.ReadOnly = True
        Me.DataGridViewTextBoxColumn114.Width = 80
        'MSParyt
        Me.MSParyt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MSParyt.DataPropertyName = "MSParyt"
        Me.MSParyt.HeaderText = "Party"
        Me.MSParyt.Name = "MSParyt"
        Me.MSParyt.ReadOnly = True
        'DataGridViewTextBoxColumn117
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "MSReference"
        Me.DataGridViewTextBoxColumn117.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn117.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.ReadOnly = True
        'MSRef1
        Me.MSRef1.DataPropertyName = "MSRef1"
        Me.MSRef1.HeaderText = "MSRef1"
        Me.MSRef1.Name = "MSRef1"
        Me.MSRef1.ReadOnly = True
        Me.MSRef1.Visible = False
        'MSRef2
        Me.MSRef2.DataPropertyName = "MSRef2"
        Me.MSRef2.HeaderText = "MSRef2"
        Me.MSRef2.Name = "MSRef2"
        Me.MSRef2.ReadOnly = True
        Me.MSRef2.Visible = False
        'MSRef3
        Me.MSRef3.DataPropertyName = "MSRef3"
        Me.MSRef3.HeaderText = "MSRef3"
        Me.MSRef3.Name = "MSRef3"
        Me.MSRef3.ReadOnly = True
        Me.MSRef3.Visible = False
        'MSRef4
        Me.MSRef4.DataPropertyName = "MSRef4"
        Me.MSRef4.HeaderText = "MSRef4"
        Me.MSRef4.Name = "MSRef4"
        Me.MSRef4.ReadOnly = True
        Me.MSRef4.Visible = False
        'MSRef5
        Me.MSRef5.DataPropertyName = "MSRef5"
        Me.MSRef5.HeaderText = "MSRef5"
        Me.MSRef5.Name = "MSRef5"
        Me.MSRef5.ReadOnly = True
        Me.MSRef5.Visible = False
        'MSRef6
        Me.MSRef6.DataPropertyName = "MSRef6"
        Me.MSRef6.HeaderText = "MSRef6"
        Me.MSRef6.Name = "MSRef6"
        Me.MSRef6.ReadOnly = True
        Me.MSRef6.Visible = False
        'MSRef7
        Me.MSRef7.DataPropertyName = "MSRef7"
        Me.MSRef7.HeaderText = "MSRef7"
        Me.MSRef7.Name = "MSRef7"
        Me.MSRef7.ReadOnly = True
        Me.MSRef7.Visible = False
        'MSRef8
        Me.MSRef8.DataPropertyName = "MSRef8"
        Me.MSRef8.HeaderText = "MSRef8"
        Me.MSRef8.Name = "MSRef8"
        Me.MSRef8.ReadOnly = True
        Me.MSRef8.Visible = False
        'MSRef9
        Me.MSRef9.DataPropertyName = "MSRef9"
        Me.MSRef9.HeaderText = "MSRef9"
        Me.MSRef9.Name = "MSRef9"
        Me.MSRef9.ReadOnly = True
        Me.MSRef9.Visible = False
        'MSRef10
        Me.MSRef10.DataPropertyName = "MSRef10"
        Me.MSRef10.HeaderText = "MSRef10"
        Me.MSRef10.Name = "MSRef10"
        Me.MSRef10.ReadOnly = True
        Me.MSRef10.Visible = False
        'MSNetTotal
        Me.MSNetTotal.DataPropertyName = "MSNetTotal"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N3"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.MSNetTotal.DefaultCellStyle = DataGridViewCellStyle3
        Me.MSNetTotal.HeaderText = "Total"
        Me.MSNetTotal.Name = "MSNetTotal"
        Me.MSNetTotal.ReadOnly = True
        'DateTimePicker1
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(1031, 100)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker1.TabIndex = 379
        'DateTimePicker2
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(1031, 126)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker2.TabIndex = 380
        'FillByMSVoucherNameMSBranchToolStrip
        Me.FillByMSVoucherNameMSBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSVoucherNameToolStripLabel, Me.MSVoucherNameToolStripTextBox, Me.MSBranchToolStripLabel, Me.MSBranchToolStripTextBox, Me.MSDateToolStripLabel, Me.MSDateToolStripTextBox, Me.MSDate2ToolStripLabel, Me.MSDate2ToolStripTextBox, Me.FillByMSVoucherNameMSBranchToolStripButton})
        Me.FillByMSVoucherNameMSBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSVoucherNameMSBranchToolStrip.Name = "FillByMSVoucherNameMSBranchToolStrip"
        Me.FillByMSVoucherNameMSBranchToolStrip.Size = New System.Drawing.Size(909, 25)
        Me.FillByMSVoucherNameMSBranchToolStrip.TabIndex = 381
        Me.FillByMSVoucherNameMSBranchToolStrip.Text = "FillByMSVoucherNameMSBranchToolStrip"
        Me.FillByMSVoucherNameMSBranchToolStrip.Visible = False
        'MSVoucherNameToolStripLabel
        Me.MSVoucherNameToolStripLabel.Name = "MSVoucherNameToolStripLabel"
        Me.MSVoucherNameToolStripLabel.Size = New System.Drawing.Size(102, 22)
        Me.MSVoucherNameToolStripLabel.Text = "MSVoucherName:"
        'MSVoucherNameToolStripTextBox
        Me.MSVoucherNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherNameToolStripTextBox.Name = "MSVoucherNameToolStripTextBox"
        Me.MSVoucherNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'MSBranchToolStripLabel
        Me.MSBranchToolStripLabel.Name = "MSBranchToolStripLabel"
        Me.MSBranchToolStripLabel.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel.Text = "MSBranch:"
        'MSBranchToolStripTextBox
        Me.MSBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox.Name = "MSBranchToolStripTextBox"
        Me.MSBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'MSDateToolStripLabel
        Me.MSDateToolStripLabel.Name = "MSDateToolStripLabel"
        Me.MSDateToolStripLabel.Size = New System.Drawing.Size(51, 22)
        Me.MSDateToolStripLabel.Text = "MSDate:"
        'MSDateToolStripTextBox
        Me.MSDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSDateToolStripTextBox.Name = "MSDateToolStripTextBox"
        Me.MSDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'MSDate2ToolStripLabel
        Me.MSDate2ToolStripLabel.Name = "MSDate2ToolStripLabel"
        Me.MSDate2ToolStripLabel.Size = New System.Drawing.Size(57, 22)
        Me.MSDate2ToolStripLabel.Text = "MSDate2:"
        'MSDate2ToolStripTextBox
        Me.MSDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSDate2ToolStripTextBox.Name = "MSDate2ToolStripTextBox"
        Me.MSDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'FillByMSVoucherNameMSBranchToolStripButton
        Me.FillByMSVoucherNameMSBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSVoucherNameMSBranchToolStripButton.Name = "FillByMSVoucherNameMSBranchToolStripButton"
        Me.FillByMSVoucherNameMSBranchToolStripButton.Size = New System.Drawing.Size(185, 22)
        Me.FillByMSVoucherNameMSBranchToolStripButton.Text = "FillByMSVoucherNameMSBranch"
        'TabControl1
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(7, 43)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(230, 568)
        Me.TabControl1.TabIndex = 382
        'TabPage1
        Me.TabPage1.Controls.Add(Me.TodayBBtn)
        Me.TabPage1.Controls.Add(Me.AllBttn)
        Me.TabPage1.Controls.Add(Me.year1Btn)
        Me.TabPage1.Controls.Add(Me.YesterdayBtn)
        Me.TabPage1.Controls.Add(Me.Btb30Day)
        Me.TabPage1.Controls.Add(Me.Btn7D)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(222, 539)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "By Date"
        Me.TabPage1.UseVisualStyleBackColor = True
        'TodayBBtn
        Me.TodayBBtn.BackColor = System.Drawing.Color.Teal
        Me.TodayBBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TodayBBtn.FlatAppearance.BorderSize = 0
        Me.TodayBBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.TodayBBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.TodayBBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.TodayBBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TodayBBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayBBtn.ForeColor = System.Drawing.Color.White
        Me.TodayBBtn.Location = New System.Drawing.Point(6, 6)
        Me.TodayBBtn.Name = "TodayBBtn"
        Me.TodayBBtn.Size = New System.Drawing.Size(210, 50)
        Me.TodayBBtn.TabIndex = 678
        Me.TodayBBtn.Text = "Today"
        Me.TodayBBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TodayBBtn.UseVisualStyleBackColor = False
        'AllBttn
        Me.AllBttn.BackColor = System.Drawing.Color.Teal
        Me.AllBttn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AllBttn.FlatAppearance.BorderSize = 0
        Me.AllBttn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.AllBttn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AllBttn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AllBttn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AllBttn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllBttn.ForeColor = System.Drawing.Color.White
        Me.AllBttn.Location = New System.Drawing.Point(6, 261)
        Me.AllBttn.Name = "AllBttn"
        Me.AllBttn.Size = New System.Drawing.Size(210, 50)
        Me.AllBttn.TabIndex = 675
        Me.AllBttn.Text = "All"
        Me.AllBttn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AllBttn.UseVisualStyleBackColor = False
        'year1Btn
        Me.year1Btn.BackColor = System.Drawing.Color.Teal
        Me.year1Btn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.year1Btn.FlatAppearance.BorderSize = 0
        Me.year1Btn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.year1Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.year1Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.year1Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.year1Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.year1Btn.ForeColor = System.Drawing.Color.White
        Me.year1Btn.Location = New System.Drawing.Point(6, 210)
        Me.year1Btn.Name = "year1Btn"
        Me.year1Btn.Size = New System.Drawing.Size(210, 50)
        Me.year1Btn.TabIndex = 674
        Me.year1Btn.Text = "1 Year"
        Me.year1Btn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.year1Btn.UseVisualStyleBackColor = False
        'YesterdayBtn
        Me.YesterdayBtn.BackColor = System.Drawing.Color.Teal
        Me.YesterdayBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.YesterdayBtn.FlatAppearance.BorderSize = 0
        Me.YesterdayBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.YesterdayBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.YesterdayBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.YesterdayBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YesterdayBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YesterdayBtn.ForeColor = System.Drawing.Color.White
        Me.YesterdayBtn.Location = New System.Drawing.Point(6, 57)
        Me.YesterdayBtn.Name = "YesterdayBtn"
        Me.YesterdayBtn.Size = New System.Drawing.Size(210, 50)
        Me.YesterdayBtn.TabIndex = 676
        Me.YesterdayBtn.Text = "Yesterday"
        Me.YesterdayBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.YesterdayBtn.UseVisualStyleBackColor = False
        'Btb30Day
        Me.Btb30Day.BackColor = System.Drawing.Color.Teal
        Me.Btb30Day.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Btb30Day.FlatAppearance.BorderSize = 0
        Me.Btb30Day.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Btb30Day.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Btb30Day.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Btb30Day.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btb30Day.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btb30Day.ForeColor = System.Drawing.Color.White
        Me.Btb30Day.Location = New System.Drawing.Point(6, 159)
        Me.Btb30Day.Name = "Btb30Day"
        Me.Btb30Day.Size = New System.Drawing.Size(210, 50)
        Me.Btb30Day.TabIndex = 673
        Me.Btb30Day.Text = "30 Days"
        Me.Btb30Day.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btb30Day.UseVisualStyleBackColor = False
        'Btn7D
        Me.Btn7D.BackColor = System.Drawing.Color.Teal
        Me.Btn7D.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Btn7D.FlatAppearance.BorderSize = 0
        Me.Btn7D.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Btn7D.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Btn7D.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Btn7D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn7D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn7D.ForeColor = System.Drawing.Color.White
        Me.Btn7D.Location = New System.Drawing.Point(6, 108)
        Me.Btn7D.Name = "Btn7D"
        Me.Btn7D.Size = New System.Drawing.Size(210, 50)
        Me.Btn7D.TabIndex = 672
        Me.Btn7D.Text = "7 Days"
        Me.Btn7D.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn7D.UseVisualStyleBackColor = False
        'TabPage2
        Me.TabPage2.Controls.Add(Me.CusRefSearchBTN10)
        Me.TabPage2.Controls.Add(Me.CusRefSearchTxt10)
        Me.TabPage2.Controls.Add(Me.CusRefSearchLBL10)
        Me.TabPage2.Controls.Add(Me.CusRefSearchBTN9)
        Me.TabPage2.Controls.Add(Me.CusRefSearchTxt9)
        Me.TabPage2.Controls.Add(Me.CusRefSearchLBL9)
        Me.TabPage2.Controls.Add(Me.CusRefSearchBTN8)
        Me.TabPage2.Controls.Add(Me.CusRefSearchTxt8)
        Me.TabPage2.Controls.Add(Me.CusRefSearchLBL8)
        Me.TabPage2.Controls.Add(Me.CusRefSearchBTN7)
        Me.TabPage2.Controls.Add(Me.CusRefSearchTxt7)
        Me.TabPage2.Controls.Add(Me.CusRefSearchLBL7)
        Me.TabPage2.Controls.Add(Me.CusRefSearchBTN6)
        Me.TabPage2.Controls.Add(Me.CusRefSearchTxt6)
        Me.TabPage2.Controls.Add(Me.CusRefSearchLBL6)
        Me.TabPage2.Controls.Add(Me.CusRefSearchBTN5)
        Me.TabPage2.Controls.Add(Me.CusRefSearchTxt5)
        Me.TabPage2.Controls.Add(Me.CusRefSearchLBL5)
        Me.TabPage2.Controls.Add(Me.CusRefSearchBTN4)
        Me.TabPage2.Controls.Add(Me.CusRefSearchTxt4)
        Me.TabPage2.Controls.Add(Me.CusRefSearchLBL4)
        Me.TabPage2.Controls.Add(Me.CusRefSearchBTN3)
        Me.TabPage2.Controls.Add(Me.CusRefSearchTxt3)
        Me.TabPage2.Controls.Add(Me.CusRefSearchLBL3)
        Me.TabPage2.Controls.Add(Me.CusRefSearchBTN2)
        Me.TabPage2.Controls.Add(Me.CusRefSearchTxt2)
        Me.TabPage2.Controls.Add(Me.CusRefSearchLBL2)
        Me.TabPage2.Controls.Add(Me.CusRefSearchBTN1)
        Me.TabPage2.Controls.Add(Me.CusRefSearchTxt1)
        Me.TabPage2.Controls.Add(Me.CusRefSearchLBL1)
        Me.TabPage2.Controls.Add(Me.DefReferenceBTN)
        Me.TabPage2.Controls.Add(Me.DefReferenceTxt)
        Me.TabPage2.Controls.Add(Me.DefReferenceLBL)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(222, 539)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Reference"
        Me.TabPage2.UseVisualStyleBackColor = True
        'CusRefSearchBTN10
        Me.CusRefSearchBTN10.BackColor = System.Drawing.Color.Teal
        Me.CusRefSearchBTN10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CusRefSearchBTN10.FlatAppearance.BorderSize = 0
        Me.CusRefSearchBTN10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.CusRefSearchBTN10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CusRefSearchBTN10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CusRefSearchBTN10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CusRefSearchBTN10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchBTN10.ForeColor = System.Drawing.Color.White
        Me.CusRefSearchBTN10.Location = New System.Drawing.Point(154, 498)
        Me.CusRefSearchBTN10.Name = "CusRefSearchBTN10"
        Me.CusRefSearchBTN10.Size = New System.Drawing.Size(63, 26)
        Me.CusRefSearchBTN10.TabIndex = 709
        Me.CusRefSearchBTN10.Text = "Search"
        Me.CusRefSearchBTN10.UseVisualStyleBackColor = False
        'CusRefSearchTxt10
        Me.CusRefSearchTxt10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CusRefSearchTxt10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchTxt10.Location = New System.Drawing.Point(9, 498)
        Me.CusRefSearchTxt10.Name = "CusRefSearchTxt10"
        Me.CusRefSearchTxt10.Size = New System.Drawing.Size(146, 26)
        Me.CusRefSearchTxt10.TabIndex = 708
        'CusRefSearchLBL10
        Me.CusRefSearchLBL10.AutoSize = True
        Me.CusRefSearchLBL10.Location = New System.Drawing.Point(7, 485)
        Me.CusRefSearchLBL10.Name = "CusRefSearchLBL10"
        Me.CusRefSearchLBL10.Size = New System.Drawing.Size(57, 13)
        Me.CusRefSearchLBL10.TabIndex = 710
        Me.CusRefSearchLBL10.Text = "Reference"
        'CusRefSearchBTN9
        Me.CusRefSearchBTN9.BackColor = System.Drawing.Color.Teal
        Me.CusRefSearchBTN9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CusRefSearchBTN9.FlatAppearance.BorderSize = 0
        Me.CusRefSearchBTN9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.CusRefSearchBTN9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CusRefSearchBTN9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CusRefSearchBTN9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CusRefSearchBTN9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchBTN9.ForeColor = System.Drawing.Color.White
        Me.CusRefSearchBTN9.Location = New System.Drawing.Point(153, 450)
        Me.CusRefSearchBTN9.Name = "CusRefSearchBTN9"
        Me.CusRefSearchBTN9.Size = New System.Drawing.Size(63, 26)
        Me.CusRefSearchBTN9.TabIndex = 706
        Me.CusRefSearchBTN9.Text = "Search"
        Me.CusRefSearchBTN9.UseVisualStyleBackColor = False
        'CusRefSearchTxt9
        Me.CusRefSearchTxt9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CusRefSearchTxt9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchTxt9.Location = New System.Drawing.Point(8, 450)
        Me.CusRefSearchTxt9.Name = "CusRefSearchTxt9"
        Me.CusRefSearchTxt9.Size = New System.Drawing.Size(146, 26)
        Me.CusRefSearchTxt9.TabIndex = 705
        'CusRefSearchLBL9
        Me.CusRefSearchLBL9.AutoSize = True
        Me.CusRefSearchLBL9.Location = New System.Drawing.Point(6, 437)
        Me.CusRefSearchLBL9.Name = "CusRefSearchLBL9"
        Me.CusRefSearchLBL9.Size = New System.Drawing.Size(57, 13)
        Me.CusRefSearchLBL9.TabIndex = 707
        Me.CusRefSearchLBL9.Text = "Reference"
        'CusRefSearchBTN8
        Me.CusRefSearchBTN8.BackColor = System.Drawing.Color.Teal
        Me.CusRefSearchBTN8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CusRefSearchBTN8.FlatAppearance.BorderSize = 0
        Me.CusRefSearchBTN8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.CusRefSearchBTN8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CusRefSearchBTN8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CusRefSearchBTN8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CusRefSearchBTN8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchBTN8.ForeColor = System.Drawing.Color.White
        Me.CusRefSearchBTN8.Location = New System.Drawing.Point(154, 404)
        Me.CusRefSearchBTN8.Name = "CusRefSearchBTN8"
        Me.CusRefSearchBTN8.Size = New System.Drawing.Size(63, 26)
        Me.CusRefSearchBTN8.TabIndex = 703
        Me.CusRefSearchBTN8.Text = "Search"
        Me.CusRefSearchBTN8.UseVisualStyleBackColor = False
        'CusRefSearchTxt8
        Me.CusRefSearchTxt8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CusRefSearchTxt8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchTxt8.Location = New System.Drawing.Point(9, 404)
        Me.CusRefSearchTxt8.Name = "CusRefSearchTxt8"
        Me.CusRefSearchTxt8.Size = New System.Drawing.Size(146, 26)
        Me.CusRefSearchTxt8.TabIndex = 702
        'CusRefSearchLBL8
        Me.CusRefSearchLBL8.AutoSize = True
        Me.CusRefSearchLBL8.Location = New System.Drawing.Point(7, 391)
        Me.CusRefSearchLBL8.Name = "CusRefSearchLBL8"
        Me.CusRefSearchLBL8.Size = New System.Drawing.Size(57, 13)
        Me.CusRefSearchLBL8.TabIndex = 704
        Me.CusRefSearchLBL8.Text = "Reference"
        'CusRefSearchBTN7
        Me.CusRefSearchBTN7.BackColor = System.Drawing.Color.Teal
        Me.CusRefSearchBTN7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CusRefSearchBTN7.FlatAppearance.BorderSize = 0
        Me.CusRefSearchBTN7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.CusRefSearchBTN7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CusRefSearchBTN7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CusRefSearchBTN7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CusRefSearchBTN7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchBTN7.ForeColor = System.Drawing.Color.White
        Me.CusRefSearchBTN7.Location = New System.Drawing.Point(153, 356)
        Me.CusRefSearchBTN7.Name = "CusRefSearchBTN7"
        Me.CusRefSearchBTN7.Size = New System.Drawing.Size(63, 26)
        Me.CusRefSearchBTN7.TabIndex = 700
        Me.CusRefSearchBTN7.Text = "Search"
        Me.CusRefSearchBTN7.UseVisualStyleBackColor = False
        'CusRefSearchTxt7
        Me.CusRefSearchTxt7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CusRefSearchTxt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchTxt7.Location = New System.Drawing.Point(8, 356)
        Me.CusRefSearchTxt7.Name = "CusRefSearchTxt7"
        Me.CusRefSearchTxt7.Size = New System.Drawing.Size(146, 26)
        Me.CusRefSearchTxt7.TabIndex = 699
        'CusRefSearchLBL7
        Me.CusRefSearchLBL7.AutoSize = True
        Me.CusRefSearchLBL7.Location = New System.Drawing.Point(6, 343)
        Me.CusRefSearchLBL7.Name = "CusRefSearchLBL7"
        Me.CusRefSearchLBL7.Size = New System.Drawing.Size(57, 13)
        Me.CusRefSearchLBL7.TabIndex = 701
        Me.CusRefSearchLBL7.Text = "Reference"
        'CusRefSearchBTN6
        Me.CusRefSearchBTN6.BackColor = System.Drawing.Color.Teal
        Me.CusRefSearchBTN6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CusRefSearchBTN6.FlatAppearance.BorderSize = 0
        Me.CusRefSearchBTN6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.CusRefSearchBTN6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CusRefSearchBTN6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CusRefSearchBTN6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CusRefSearchBTN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchBTN6.ForeColor = System.Drawing.Color.White
        Me.CusRefSearchBTN6.Location = New System.Drawing.Point(153, 311)
        Me.CusRefSearchBTN6.Name = "CusRefSearchBTN6"
        Me.CusRefSearchBTN6.Size = New System.Drawing.Size(63, 26)
        Me.CusRefSearchBTN6.TabIndex = 697
        Me.CusRefSearchBTN6.Text = "Search"
        Me.CusRefSearchBTN6.UseVisualStyleBackColor = False
        'CusRefSearchTxt6
        Me.CusRefSearchTxt6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CusRefSearchTxt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchTxt6.Location = New System.Drawing.Point(8, 311)
        Me.CusRefSearchTxt6.Name = "CusRefSearchTxt6"
        Me.CusRefSearchTxt6.Size = New System.Drawing.Size(146, 26)
        Me.CusRefSearchTxt6.TabIndex = 696
        'CusRefSearchLBL6
        Me.CusRefSearchLBL6.AutoSize = True
        Me.CusRefSearchLBL6.Location = New System.Drawing.Point(6, 298)
        Me.CusRefSearchLBL6.Name = "CusRefSearchLBL6"
        Me.CusRefSearchLBL6.Size = New System.Drawing.Size(57, 13)
        Me.CusRefSearchLBL6.TabIndex = 698
        Me.CusRefSearchLBL6.Text = "Reference"
        'CusRefSearchBTN5
        Me.CusRefSearchBTN5.BackColor = System.Drawing.Color.Teal
        Me.CusRefSearchBTN5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CusRefSearchBTN5.FlatAppearance.BorderSize = 0
        Me.CusRefSearchBTN5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.CusRefSearchBTN5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CusRefSearchBTN5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CusRefSearchBTN5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CusRefSearchBTN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchBTN5.ForeColor = System.Drawing.Color.White
        Me.CusRefSearchBTN5.Location = New System.Drawing.Point(153, 262)
        Me.CusRefSearchBTN5.Name = "CusRefSearchBTN5"
        Me.CusRefSearchBTN5.Size = New System.Drawing.Size(63, 26)
        Me.CusRefSearchBTN5.TabIndex = 694
        Me.CusRefSearchBTN5.Text = "Search"
        Me.CusRefSearchBTN5.UseVisualStyleBackColor = False
        'CusRefSearchTxt5
        Me.CusRefSearchTxt5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CusRefSearchTxt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchTxt5.Location = New System.Drawing.Point(8, 262)
        Me.CusRefSearchTxt5.Name = "CusRefSearchTxt5"
        Me.CusRefSearchTxt5.Size = New System.Drawing.Size(146, 26)
        Me.CusRefSearchTxt5.TabIndex = 693
        'CusRefSearchLBL5
        Me.CusRefSearchLBL5.AutoSize = True
        Me.CusRefSearchLBL5.Location = New System.Drawing.Point(6, 249)
        Me.CusRefSearchLBL5.Name = "CusRefSearchLBL5"
        Me.CusRefSearchLBL5.Size = New System.Drawing.Size(57, 13)
        Me.CusRefSearchLBL5.TabIndex = 695
        Me.CusRefSearchLBL5.Text = "Reference"
        'CusRefSearchBTN4
        Me.CusRefSearchBTN4.BackColor = System.Drawing.Color.Teal
        Me.CusRefSearchBTN4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CusRefSearchBTN4.FlatAppearance.BorderSize = 0
        Me.CusRefSearchBTN4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.CusRefSearchBTN4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CusRefSearchBTN4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CusRefSearchBTN4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CusRefSearchBTN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchBTN4.ForeColor = System.Drawing.Color.White
        Me.CusRefSearchBTN4.Location = New System.Drawing.Point(153, 214)
        Me.CusRefSearchBTN4.Name = "CusRefSearchBTN4"
        Me.CusRefSearchBTN4.Size = New System.Drawing.Size(63, 26)
        Me.CusRefSearchBTN4.TabIndex = 691
        Me.CusRefSearchBTN4.Text = "Search"
        Me.CusRefSearchBTN4.UseVisualStyleBackColor = False
        'CusRefSearchTxt4
        Me.CusRefSearchTxt4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CusRefSearchTxt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchTxt4.Location = New System.Drawing.Point(8, 214)
        Me.CusRefSearchTxt4.Name = "CusRefSearchTxt4"
        Me.CusRefSearchTxt4.Size = New System.Drawing.Size(146, 26)
        Me.CusRefSearchTxt4.TabIndex = 690
        'CusRefSearchLBL4
        Me.CusRefSearchLBL4.AutoSize = True
        Me.CusRefSearchLBL4.Location = New System.Drawing.Point(6, 201)
        Me.CusRefSearchLBL4.Name = "CusRefSearchLBL4"
        Me.CusRefSearchLBL4.Size = New System.Drawing.Size(57, 13)
        Me.CusRefSearchLBL4.TabIndex = 692
        Me.CusRefSearchLBL4.Text = "Reference"
        'CusRefSearchBTN3
        Me.CusRefSearchBTN3.BackColor = System.Drawing.Color.Teal
        Me.CusRefSearchBTN3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CusRefSearchBTN3.FlatAppearance.BorderSize = 0
        Me.CusRefSearchBTN3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.CusRefSearchBTN3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CusRefSearchBTN3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CusRefSearchBTN3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CusRefSearchBTN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchBTN3.ForeColor = System.Drawing.Color.White
        Me.CusRefSearchBTN3.Location = New System.Drawing.Point(152, 166)
        Me.CusRefSearchBTN3.Name = "CusRefSearchBTN3"
        Me.CusRefSearchBTN3.Size = New System.Drawing.Size(63, 26)
        Me.CusRefSearchBTN3.TabIndex = 688
        Me.CusRefSearchBTN3.Text = "Search"
        Me.CusRefSearchBTN3.UseVisualStyleBackColor = False
        'CusRefSearchTxt3
        Me.CusRefSearchTxt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CusRefSearchTxt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchTxt3.Location = New System.Drawing.Point(7, 166)
        Me.CusRefSearchTxt3.Name = "CusRefSearchTxt3"
        Me.CusRefSearchTxt3.Size = New System.Drawing.Size(146, 26)
        Me.CusRefSearchTxt3.TabIndex = 687
        'CusRefSearchLBL3
        Me.CusRefSearchLBL3.AutoSize = True
        Me.CusRefSearchLBL3.Location = New System.Drawing.Point(5, 153)
        Me.CusRefSearchLBL3.Name = "CusRefSearchLBL3"
        Me.CusRefSearchLBL3.Size = New System.Drawing.Size(57, 13)
        Me.CusRefSearchLBL3.TabIndex = 689
        Me.CusRefSearchLBL3.Text = "Reference"
        'CusRefSearchBTN2
        Me.CusRefSearchBTN2.BackColor = System.Drawing.Color.Teal
        Me.CusRefSearchBTN2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CusRefSearchBTN2.FlatAppearance.BorderSize = 0
        Me.CusRefSearchBTN2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.CusRefSearchBTN2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CusRefSearchBTN2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CusRefSearchBTN2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CusRefSearchBTN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchBTN2.ForeColor = System.Drawing.Color.White
        Me.CusRefSearchBTN2.Location = New System.Drawing.Point(152, 121)
        Me.CusRefSearchBTN2.Name = "CusRefSearchBTN2"
        Me.CusRefSearchBTN2.Size = New System.Drawing.Size(63, 26)
        Me.CusRefSearchBTN2.TabIndex = 685
        Me.CusRefSearchBTN2.Text = "Search"
        Me.CusRefSearchBTN2.UseVisualStyleBackColor = False
        'CusRefSearchTxt2
        Me.CusRefSearchTxt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CusRefSearchTxt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchTxt2.Location = New System.Drawing.Point(7, 121)
        Me.CusRefSearchTxt2.Name = "CusRefSearchTxt2"
        Me.CusRefSearchTxt2.Size = New System.Drawing.Size(146, 26)
        Me.CusRefSearchTxt2.TabIndex = 684
        'CusRefSearchLBL2
        Me.CusRefSearchLBL2.AutoSize = True
        Me.CusRefSearchLBL2.Location = New System.Drawing.Point(5, 108)
        Me.CusRefSearchLBL2.Name = "CusRefSearchLBL2"
        Me.CusRefSearchLBL2.Size = New System.Drawing.Size(57, 13)
        Me.CusRefSearchLBL2.TabIndex = 686
        Me.CusRefSearchLBL2.Text = "Reference"
        'CusRefSearchBTN1
        Me.CusRefSearchBTN1.BackColor = System.Drawing.Color.Teal
        Me.CusRefSearchBTN1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CusRefSearchBTN1.FlatAppearance.BorderSize = 0
        Me.CusRefSearchBTN1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.CusRefSearchBTN1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CusRefSearchBTN1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CusRefSearchBTN1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CusRefSearchBTN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchBTN1.ForeColor = System.Drawing.Color.White
        Me.CusRefSearchBTN1.Location = New System.Drawing.Point(152, 72)
        Me.CusRefSearchBTN1.Name = "CusRefSearchBTN1"
        Me.CusRefSearchBTN1.Size = New System.Drawing.Size(63, 26)
        Me.CusRefSearchBTN1.TabIndex = 682
        Me.CusRefSearchBTN1.Text = "Search"
        Me.CusRefSearchBTN1.UseVisualStyleBackColor = False
        'CusRefSearchTxt1
        Me.CusRefSearchTxt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CusRefSearchTxt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusRefSearchTxt1.Location = New System.Drawing.Point(7, 72)
        Me.CusRefSearchTxt1.Name = "CusRefSearchTxt1"
        Me.CusRefSearchTxt1.Size = New System.Drawing.Size(146, 26)
        Me.CusRefSearchTxt1.TabIndex = 681
        'CusRefSearchLBL1
        Me.CusRefSearchLBL1.AutoSize = True
        Me.CusRefSearchLBL1.Location = New System.Drawing.Point(5, 59)
        Me.CusRefSearchLBL1.Name = "CusRefSearchLBL1"
        Me.CusRefSearchLBL1.Size = New System.Drawing.Size(57, 13)
        Me.CusRefSearchLBL1.TabIndex = 683
        Me.CusRefSearchLBL1.Text = "Reference"
        'DefReferenceBTN
        Me.DefReferenceBTN.BackColor = System.Drawing.Color.Teal
        Me.DefReferenceBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DefReferenceBTN.FlatAppearance.BorderSize = 0
        Me.DefReferenceBTN.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.DefReferenceBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DefReferenceBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DefReferenceBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DefReferenceBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefReferenceBTN.ForeColor = System.Drawing.Color.White
        Me.DefReferenceBTN.Location = New System.Drawing.Point(153, 25)
        Me.DefReferenceBTN.Name = "DefReferenceBTN"
        Me.DefReferenceBTN.Size = New System.Drawing.Size(63, 26)
        Me.DefReferenceBTN.TabIndex = 679
        Me.DefReferenceBTN.Text = "Search"
        Me.DefReferenceBTN.UseVisualStyleBackColor = False
        'DefReferenceTxt
        Me.DefReferenceTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DefReferenceTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefReferenceTxt.Location = New System.Drawing.Point(8, 25)
        Me.DefReferenceTxt.Name = "DefReferenceTxt"
        Me.DefReferenceTxt.Size = New System.Drawing.Size(146, 26)
        Me.DefReferenceTxt.TabIndex = 0
        'DefReferenceLBL
        Me.DefReferenceLBL.AutoSize = True
        Me.DefReferenceLBL.Location = New System.Drawing.Point(6, 12)
        Me.DefReferenceLBL.Name = "DefReferenceLBL"
        Me.DefReferenceLBL.Size = New System.Drawing.Size(57, 13)
        Me.DefReferenceLBL.TabIndex = 680
        Me.DefReferenceLBL.Text = "Reference"
        'TabPage3
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(222, 539)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "IMEI/S.No"
        Me.TabPage3.UseVisualStyleBackColor = True
        'Label1
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 533)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Coming Soon"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TodayPic
        Me.TodayPic.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TodayPic.Location = New System.Drawing.Point(1031, 152)
        Me.TodayPic.Name = "TodayPic"
        Me.TodayPic.Size = New System.Drawing.Size(150, 20)
        Me.TodayPic.TabIndex = 383
        'VCRefHeadDataGridView
        Me.VCRefHeadDataGridView.AllowUserToAddRows = False
        Me.VCRefHeadDataGridView.AllowUserToDeleteRows = False
        Me.VCRefHeadDataGridView.AutoGenerateColumns = False
        Me.VCRefHeadDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VCRefHeadDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VRID, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.VCRefHeadDataGridView.DataSource = Me.VCRefHeadBindingSource
        Me.VCRefHeadDataGridView.Location = New System.Drawing.Point(1031, 235)
        Me.VCRefHeadDataGridView.Name = "VCRefHeadDataGridView"
        Me.VCRefHeadDataGridView.ReadOnly = True
        Me.VCRefHeadDataGridView.Size = New System.Drawing.Size(197, 220)
        Me.VCRefHeadDataGridView.TabIndex = 383
        'VRID
        Me.VRID.DataPropertyName = "VRID"
        Me.VRID.HeaderText = "VRID"
        Me.VRID.Name = "VRID"
        Me.VRID.ReadOnly = True
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "HRef1"
        Me.DataGridViewTextBoxColumn2.HeaderText = "HRef1"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "HRef2"
        Me.DataGridViewTextBoxColumn3.HeaderText = "HRef2"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        'DataGridViewTextBoxColumn4
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "HRef3"
        Me.DataGridViewTextBoxColumn4.HeaderText = "HRef3"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "HRef4"
        Me.DataGridViewTextBoxColumn5.HeaderText = "HRef4"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "HRef5"
        Me.DataGridViewTextBoxColumn6.HeaderText = "HRef5"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        'DataGridViewTextBoxColumn7
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "HRef6"
        Me.DataGridViewTextBoxColumn7.HeaderText = "HRef6"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        'DataGridViewTextBoxColumn8
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "HRef7"
        Me.DataGridViewTextBoxColumn8.HeaderText = "HRef7"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        'DataGridViewTextBoxColumn9
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "HRef8"
        Me.DataGridViewTextBoxColumn9.HeaderText = "HRef8"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        'DataGridViewTextBoxColumn10
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "HRef9"
        Me.DataGridViewTextBoxColumn10.HeaderText = "HRef9"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        'DataGridViewTextBoxColumn11
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "HRef10"
        Me.DataGridViewTextBoxColumn11.HeaderText = "HRef10"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        'DataGridViewTextBoxColumn12
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "RefVoucher"
        Me.DataGridViewTextBoxColumn12.HeaderText = "RefVoucher"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        'VCRefHeadBindingSource
        Me.VCRefHeadBindingSource.DataMember = "VCRefHead"
        Me.VCRefHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        'FillByRefToolStrip
        Me.FillByRefToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefVoucherToolStripLabel, Me.RefVoucherToolStripTextBox, Me.FillByRefToolStripButton})
        Me.FillByRefToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByRefToolStrip.Name = "FillByRefToolStrip"
        Me.FillByRefToolStrip.Size = New System.Drawing.Size(1255, 25)
        Me.FillByRefToolStrip.TabIndex = 384
        Me.FillByRefToolStrip.Text = "FillByRefToolStrip"
        Me.FillByRefToolStrip.Visible = False
        'RefVoucherToolStripLabel
        Me.RefVoucherToolStripLabel.Name = "RefVoucherToolStripLabel"
        Me.RefVoucherToolStripLabel.Size = New System.Drawing.Size(70, 22)
        Me.RefVoucherToolStripLabel.Text = "RefVoucher:"
        'RefVoucherToolStripTextBox
        Me.RefVoucherToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.RefVoucherToolStripTextBox.Name = "RefVoucherToolStripTextBox"
        Me.RefVoucherToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'FillByRefToolStripButton
        Me.FillByRefToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByRefToolStripButton.Name = "FillByRefToolStripButton"
        Me.FillByRefToolStripButton.Size = New System.Drawing.Size(56, 22)
        Me.FillByRefToolStripButton.Text = "FillByRef"
        'FillByMSReferenceToolStrip
        Me.FillByMSReferenceToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSReferenceToolStripLabel, Me.MSReferenceToolStripTextBox, Me.FillByMSReferenceToolStripButton})
        Me.FillByMSReferenceToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSReferenceToolStrip.Name = "FillByMSReferenceToolStrip"
        Me.FillByMSReferenceToolStrip.Size = New System.Drawing.Size(1255, 25)
        Me.FillByMSReferenceToolStrip.TabIndex = 385
        Me.FillByMSReferenceToolStrip.Text = "FillByMSReferenceToolStrip"
        Me.FillByMSReferenceToolStrip.Visible = False
        'MSReferenceToolStripLabel
        Me.MSReferenceToolStripLabel.Name = "MSReferenceToolStripLabel"
        Me.MSReferenceToolStripLabel.Size = New System.Drawing.Size(79, 22)
        Me.MSReferenceToolStripLabel.Text = "MSReference:"
        'MSReferenceToolStripTextBox
        Me.MSReferenceToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSReferenceToolStripTextBox.Name = "MSReferenceToolStripTextBox"
        Me.MSReferenceToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'FillByMSReferenceToolStripButton
        Me.FillByMSReferenceToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSReferenceToolStripButton.Name = "FillByMSReferenceToolStripButton"
        Me.FillByMSReferenceToolStripButton.Size = New System.Drawing.Size(108, 22)
        Me.FillByMSReferenceToolStripButton.Text = "FillByMSReference"
        'FillByMSReferenceBVRToolStrip
        Me.FillByMSReferenceBVRToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel1, Me.MSBranchToolStripTextBox1, Me.MSVoucherNameToolStripLabel1, Me.MSVoucherNameToolStripTextBox1, Me.MSReferenceToolStripLabel1, Me.MSReferenceToolStripTextBox1, Me.FillByMSReferenceBVRToolStripButton})
        Me.FillByMSReferenceBVRToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSReferenceBVRToolStrip.Name = "FillByMSReferenceBVRToolStrip"
        Me.FillByMSReferenceBVRToolStrip.Size = New System.Drawing.Size(1255, 25)
        Me.FillByMSReferenceBVRToolStrip.TabIndex = 386
        Me.FillByMSReferenceBVRToolStrip.Text = "FillByMSReferenceBVRToolStrip"
        Me.FillByMSReferenceBVRToolStrip.Visible = False
        'MSBranchToolStripLabel1
        Me.MSBranchToolStripLabel1.Name = "MSBranchToolStripLabel1"
        Me.MSBranchToolStripLabel1.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel1.Text = "MSBranch:"
        'MSBranchToolStripTextBox1
        Me.MSBranchToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox1.Name = "MSBranchToolStripTextBox1"
        Me.MSBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        'MSVoucherNameToolStripLabel1
        Me.MSVoucherNameToolStripLabel1.Name = "MSVoucherNameToolStripLabel1"
        Me.MSVoucherNameToolStripLabel1.Size = New System.Drawing.Size(102, 22)
        Me.MSVoucherNameToolStripLabel1.Text = "MSVoucherName:"
        'MSVoucherNameToolStripTextBox1
        Me.MSVoucherNameToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherNameToolStripTextBox1.Name = "MSVoucherNameToolStripTextBox1"
        Me.MSVoucherNameToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        'MSReferenceToolStripLabel1
        Me.MSReferenceToolStripLabel1.Name = "MSReferenceToolStripLabel1"
        Me.MSReferenceToolStripLabel1.Size = New System.Drawing.Size(79, 22)
        Me.MSReferenceToolStripLabel1.Text = "MSReference:"
        'MSReferenceToolStripTextBox1
        Me.MSReferenceToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSReferenceToolStripTextBox1.Name = "MSReferenceToolStripTextBox1"
        Me.MSReferenceToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        'FillByMSReferenceBVRToolStripButton
        Me.FillByMSReferenceBVRToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSReferenceBVRToolStripButton.Name = "FillByMSReferenceBVRToolStripButton"
        Me.FillByMSReferenceBVRToolStripButton.Size = New System.Drawing.Size(129, 22)
        Me.FillByMSReferenceBVRToolStripButton.Text = "FillByMSReferenceBVR"
        'TransactionSingleTBLTableAdapter
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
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
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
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
        Me.TableAdapterManager.PandLAccountTableAdapter = Nothing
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
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSTemplateTBLTableAdapter = Nothing
        Me.TableAdapterManager.StateListTBLTableAdapter = Nothing
        Me.TableAdapterManager.StkRptWidthRpTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.SummarisedTraItmRptTableAdapter = Nothing
        Me.TableAdapterManager.SummariseSingleRptTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
        Me.TableAdapterManager.TradingAccountTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Me.TransactionSingleTBLTableAdapter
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
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        'VCRefHeadTableAdapter
        Me.VCRefHeadTableAdapter.ClearBeforeFill = True
        'FillByMSRef1ToolStrip
        Me.FillByMSRef1ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel2, Me.MSBranchToolStripTextBox2, Me.MSVoucherNameToolStripLabel2, Me.MSVoucherNameToolStripTextBox2, Me.MSRef1ToolStripLabel, Me.MSRef1ToolStripTextBox, Me.FillByMSRef1ToolStripButton})
        Me.FillByMSRef1ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSRef1ToolStrip.Name = "FillByMSRef1ToolStrip"
        Me.FillByMSRef1ToolStrip.Size = New System.Drawing.Size(1255, 25)
        Me.FillByMSRef1ToolStrip.TabIndex = 387
        Me.FillByMSRef1ToolStrip.Text = "FillByMSRef1ToolStrip"
        Me.FillByMSRef1ToolStrip.Visible = False
        'MSBranchToolStripLabel2
        Me.MSBranchToolStripLabel2.Name = "MSBranchToolStripLabel2"
        Me.MSBranchToolStripLabel2.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel2.Text = "MSBranch:"
        'MSBranchToolStripTextBox2
        Me.MSBranchToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox2.Name = "MSBranchToolStripTextBox2"
        Me.MSBranchToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        'MSVoucherNameToolStripLabel2
        Me.MSVoucherNameToolStripLabel2.Name = "MSVoucherNameToolStripLabel2"
        Me.MSVoucherNameToolStripLabel2.Size = New System.Drawing.Size(102, 22)
        Me.MSVoucherNameToolStripLabel2.Text = "MSVoucherName:"
        'MSVoucherNameToolStripTextBox2
        Me.MSVoucherNameToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherNameToolStripTextBox2.Name = "MSVoucherNameToolStripTextBox2"
        Me.MSVoucherNameToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        'MSRef1ToolStripLabel
        Me.MSRef1ToolStripLabel.Name = "MSRef1ToolStripLabel"
        Me.MSRef1ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.MSRef1ToolStripLabel.Text = "MSRef1:"
        'MSRef1ToolStripTextBox
        Me.MSRef1ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSRef1ToolStripTextBox.Name = "MSRef1ToolStripTextBox"
        Me.MSRef1ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'FillByMSRef1ToolStripButton
        Me.FillByMSRef1ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSRef1ToolStripButton.Name = "FillByMSRef1ToolStripButton"
        Me.FillByMSRef1ToolStripButton.Size = New System.Drawing.Size(79, 22)
        Me.FillByMSRef1ToolStripButton.Text = "FillByMSRef1"
        'FillByMSRef2ToolStrip
        Me.FillByMSRef2ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel3, Me.MSBranchToolStripTextBox3, Me.MSVoucherNameToolStripLabel3, Me.MSVoucherNameToolStripTextBox3, Me.MSRef2ToolStripLabel, Me.MSRef2ToolStripTextBox, Me.FillByMSRef2ToolStripButton})
        Me.FillByMSRef2ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSRef2ToolStrip.Name = "FillByMSRef2ToolStrip"
        Me.FillByMSRef2ToolStrip.Size = New System.Drawing.Size(1255, 25)
        Me.FillByMSRef2ToolStrip.TabIndex = 388
        Me.FillByMSRef2ToolStrip.Text = "FillByMSRef2ToolStrip"
        Me.FillByMSRef2ToolStrip.Visible = False
        'MSBranchToolStripLabel3
        Me.MSBranchToolStripLabel3.Name = "MSBranchToolStripLabel3"
        Me.MSBranchToolStripLabel3.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel3.Text = "MSBranch:"
        'MSBranchToolStripTextBox3
        Me.MSBranchToolStripTextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox3.Name = "MSBranchToolStripTextBox3"
        Me.MSBranchToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        'MSVoucherNameToolStripLabel3
        Me.MSVoucherNameToolStripLabel3.Name = "MSVoucherNameToolStripLabel3"
        Me.MSVoucherNameToolStripLabel3.Size = New System.Drawing.Size(102, 22)
        Me.MSVoucherNameToolStripLabel3.Text = "MSVoucherName:"
        'MSVoucherNameToolStripTextBox3
        Me.MSVoucherNameToolStripTextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherNameToolStripTextBox3.Name = "MSVoucherNameToolStripTextBox3"
        Me.MSVoucherNameToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        'MSRef2ToolStripLabel
        Me.MSRef2ToolStripLabel.Name = "MSRef2ToolStripLabel"
        Me.MSRef2ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.MSRef2ToolStripLabel.Text = "MSRef2:"
        'MSRef2ToolStripTextBox
        Me.MSRef2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSRef2ToolStripTextBox.Name = "MSRef2ToolStripTextBox"
        Me.MSRef2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'FillByMSRef2ToolStripButton
        Me.FillByMSRef2ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSRef2ToolStripButton.Name = "FillByMSRef2ToolStripButton"
        Me.FillByMSRef2ToolStripButton.Size = New System.Drawing.Size(79, 22)
        Me.FillByMSRef2ToolStripButton.Text = "FillByMSRef2"
        'FillByMSRef3ToolStrip
        Me.FillByMSRef3ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel4, Me.MSBranchToolStripTextBox4, Me.MSVoucherNameToolStripLabel4, Me.MSVoucherNameToolStripTextBox4, Me.MSRef3ToolStripLabel, Me.MSRef3ToolStripTextBox, Me.FillByMSRef3ToolStripButton})
        Me.FillByMSRef3ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSRef3ToolStrip.Name = "FillByMSRef3ToolStrip"
        Me.FillByMSRef3ToolStrip.Size = New System.Drawing.Size(1255, 25)
        Me.FillByMSRef3ToolStrip.TabIndex = 389
        Me.FillByMSRef3ToolStrip.Text = "FillByMSRef3ToolStrip"
        Me.FillByMSRef3ToolStrip.Visible = False
        'MSBranchToolStripLabel4
        Me.MSBranchToolStripLabel4.Name = "MSBranchToolStripLabel4"
        Me.MSBranchToolStripLabel4.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel4.Text = "MSBranch:"
        'MSBranchToolStripTextBox4
        Me.MSBranchToolStripTextBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox4.Name = "MSBranchToolStripTextBox4"
        Me.MSBranchToolStripTextBox4.Size = New System.Drawing.Size(100, 25)
        'MSVoucherNameToolStripLabel4
        Me.MSVoucherNameToolStripLabel4.Name = "MSVoucherNameToolStripLabel4"
        Me.MSVoucherNameToolStripLabel4.Size = New System.Drawing.Size(102, 22)
        Me.MSVoucherNameToolStripLabel4.Text = "MSVoucherName:"
        'MSVoucherNameToolStripTextBox4
        Me.MSVoucherNameToolStripTextBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherNameToolStripTextBox4.Name = "MSVoucherNameToolStripTextBox4"
        Me.MSVoucherNameToolStripTextBox4.Size = New System.Drawing.Size(100, 25)
        'MSRef3ToolStripLabel
        Me.MSRef3ToolStripLabel.Name = "MSRef3ToolStripLabel"
        Me.MSRef3ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.MSRef3ToolStripLabel.Text = "MSRef3:"
        'MSRef3ToolStripTextBox
        Me.MSRef3ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSRef3ToolStripTextBox.Name = "MSRef3ToolStripTextBox"
        Me.MSRef3ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'FillByMSRef3ToolStripButton
        Me.FillByMSRef3ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSRef3ToolStripButton.Name = "FillByMSRef3ToolStripButton"
        Me.FillByMSRef3ToolStripButton.Size = New System.Drawing.Size(79, 22)
        Me.FillByMSRef3ToolStripButton.Text = "FillByMSRef3"
        'FillByMSRef4ToolStrip
        Me.FillByMSRef4ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel5, Me.MSBranchToolStripTextBox5, Me.MSVoucherNameToolStripLabel5, Me.MSVoucherNameToolStripTextBox5, Me.MSRef4ToolStripLabel, Me.MSRef4ToolStripTextBox, Me.FillByMSRef4ToolStripButton})
        Me.FillByMSRef4ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSRef4ToolStrip.Name = "FillByMSRef4ToolStrip"
        Me.FillByMSRef4ToolStrip.Size = New System.Drawing.Size(1255, 25)
        Me.FillByMSRef4ToolStrip.TabIndex = 390
        Me.FillByMSRef4ToolStrip.Text = "FillByMSRef4ToolStrip"
        Me.FillByMSRef4ToolStrip.Visible = False
        'MSBranchToolStripLabel5
        Me.MSBranchToolStripLabel5.Name = "MSBranchToolStripLabel5"
        Me.MSBranchToolStripLabel5.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel5.Text = "MSBranch:"
        'MSBranchToolStripTextBox5
        Me.MSBranchToolStripTextBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox5.Name = "MSBranchToolStripTextBox5"
        Me.MSBranchToolStripTextBox5.Size = New System.Drawing.Size(100, 25)
        'MSVoucherNameToolStripLabel5
        Me.MSVoucherNameToolStripLabel5.Name = "MSVoucherNameToolStripLabel5"
        Me.MSVoucherNameToolStripLabel5.Size = New System.Drawing.Size(102, 22)
        Me.MSVoucherNameToolStripLabel5.Text = "MSVoucherName:"
        'MSVoucherNameToolStripTextBox5
        Me.MSVoucherNameToolStripTextBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherNameToolStripTextBox5.Name = "MSVoucherNameToolStripTextBox5"
        Me.MSVoucherNameToolStripTextBox5.Size = New System.Drawing.Size(100, 25)
        'MSRef4ToolStripLabel
        Me.MSRef4ToolStripLabel.Name = "MSRef4ToolStripLabel"
        Me.MSRef4ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.MSRef4ToolStripLabel.Text = "MSRef4:"
        'MSRef4ToolStripTextBox
        Me.MSRef4ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSRef4ToolStripTextBox.Name = "MSRef4ToolStripTextBox"
        Me.MSRef4ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'FillByMSRef4ToolStripButton
        Me.FillByMSRef4ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSRef4ToolStripButton.Name = "FillByMSRef4ToolStripButton"
        Me.FillByMSRef4ToolStripButton.Size = New System.Drawing.Size(79, 22)
        Me.FillByMSRef4ToolStripButton.Text = "FillByMSRef4"
        'FillByMSRef5ToolStrip
        Me.FillByMSRef5ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel6, Me.MSBranchToolStripTextBox6, Me.MSVoucherNameToolStripLabel6, Me.MSVoucherNameToolStripTextBox6, Me.MSRef5ToolStripLabel, Me.MSRef5ToolStripTextBox, Me.FillByMSRef5ToolStripButton})
        Me.FillByMSRef5ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSRef5ToolStrip.Name = "FillByMSRef5ToolStrip"
        Me.FillByMSRef5ToolStrip.Size = New System.Drawing.Size(1255, 25)
        Me.FillByMSRef5ToolStrip.TabIndex = 391
        Me.FillByMSRef5ToolStrip.Text = "FillByMSRef5ToolStrip"
        Me.FillByMSRef5ToolStrip.Visible = False
        'MSBranchToolStripLabel6
        Me.MSBranchToolStripLabel6.Name = "MSBranchToolStripLabel6"
        Me.MSBranchToolStripLabel6.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel6.Text = "MSBranch:"
        'MSBranchToolStripTextBox6
        Me.MSBranchToolStripTextBox6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox6.Name = "MSBranchToolStripTextBox6"
        Me.MSBranchToolStripTextBox6.Size = New System.Drawing.Size(100, 25)
        'MSVoucherNameToolStripLabel6
        Me.MSVoucherNameToolStripLabel6.Name = "MSVoucherNameToolStripLabel6"
        Me.MSVoucherNameToolStripLabel6.Size = New System.Drawing.Size(102, 22)
        Me.MSVoucherNameToolStripLabel6.Text = "MSVoucherName:"
        'MSVoucherNameToolStripTextBox6
        Me.MSVoucherNameToolStripTextBox6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherNameToolStripTextBox6.Name = "MSVoucherNameToolStripTextBox6"
        Me.MSVoucherNameToolStripTextBox6.Size = New System.Drawing.Size(100, 25)
        'MSRef5ToolStripLabel
        Me.MSRef5ToolStripLabel.Name = "MSRef5ToolStripLabel"
        Me.MSRef5ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.MSRef5ToolStripLabel.Text = "MSRef5:"
        'MSRef5ToolStripTextBox
        Me.MSRef5ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSRef5ToolStripTextBox.Name = "MSRef5ToolStripTextBox"
        Me.MSRef5ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'FillByMSRef5ToolStripButton
        Me.FillByMSRef5ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSRef5ToolStripButton.Name = "FillByMSRef5ToolStripButton"
        Me.FillByMSRef5ToolStripButton.Size = New System.Drawing.Size(79, 22)
        Me.FillByMSRef5ToolStripButton.Text = "FillByMSRef5"
        'FillByMSRef6ToolStrip
        Me.FillByMSRef6ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel7, Me.MSBranchToolStripTextBox7, Me.MSVoucherNameToolStripLabel7, Me.MSVoucherNameToolStripTextBox7, Me.MSRef6ToolStripLabel, Me.MSRef6ToolStripTextBox, Me.FillByMSRef6ToolStripButton})
        Me.FillByMSRef6ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSRef6ToolStrip.Name = "FillByMSRef6ToolStrip"
        Me.FillByMSRef6ToolStrip.Size = New System.Drawing.Size(1255, 25)
        Me.FillByMSRef6ToolStrip.TabIndex = 392
        Me.FillByMSRef6ToolStrip.Text = "FillByMSRef6ToolStrip"
        Me.FillByMSRef6ToolStrip.Visible = False
        'MSBranchToolStripLabel7
        Me.MSBranchToolStripLabel7.Name = "MSBranchToolStripLabel7"
        Me.MSBranchToolStripLabel7.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel7.Text = "MSBranch:"
        'MSBranchToolStripTextBox7
        Me.MSBranchToolStripTextBox7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox7.Name = "MSBranchToolStripTextBox7"
        Me.MSBranchToolStripTextBox7.Size = New System.Drawing.Size(100, 25)
        'MSVoucherNameToolStripLabel7
        Me.MSVoucherNameToolStripLabel7.Name = "MSVoucherNameToolStripLabel7"
        Me.MSVoucherNameToolStripLabel7.Size = New System.Drawing.Size(102, 22)
        Me.MSVoucherNameToolStripLabel7.Text = "MSVoucherName:"
        'MSVoucherNameToolStripTextBox7
        Me.MSVoucherNameToolStripTextBox7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherNameToolStripTextBox7.Name = "MSVoucherNameToolStripTextBox7"
        Me.MSVoucherNameToolStripTextBox7.Size = New System.Drawing.Size(100, 25)
        'MSRef6ToolStripLabel
        Me.MSRef6ToolStripLabel.Name = "MSRef6ToolStripLabel"
        Me.MSRef6ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.MSRef6ToolStripLabel.Text = "MSRef6:"
        'MSRef6ToolStripTextBox
        Me.MSRef6ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSRef6ToolStripTextBox.Name = "MSRef6ToolStripTextBox"
        Me.MSRef6ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'FillByMSRef6ToolStripButton
        Me.FillByMSRef6ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSRef6ToolStripButton.Name = "FillByMSRef6ToolStripButton"
        Me.FillByMSRef6ToolStripButton.Size = New System.Drawing.Size(79, 22)
        Me.FillByMSRef6ToolStripButton.Text = "FillByMSRef6"
        'FillByMSRef7ToolStrip
        Me.FillByMSRef7ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel8, Me.MSBranchToolStripTextBox8, Me.MSVoucherNameToolStripLabel8, Me.MSVoucherNameToolStripTextBox8, Me.MSRef7ToolStripLabel, Me.MSRef7ToolStripTextBox, Me.FillByMSRef7ToolStripButton})
        Me.FillByMSRef7ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSRef7ToolStrip.Name = "FillByMSRef7ToolStrip"
        Me.FillByMSRef7ToolStrip.Size = New System.Drawing.Size(1255, 25)
        Me.FillByMSRef7ToolStrip.TabIndex = 393
        Me.FillByMSRef7ToolStrip.Text = "FillByMSRef7ToolStrip"
        Me.FillByMSRef7ToolStrip.Visible = False
        'MSBranchToolStripLabel8
        Me.MSBranchToolStripLabel8.Name = "MSBranchToolStripLabel8"
        Me.MSBranchToolStripLabel8.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel8.Text = "MSBranch:"
        'MSBranchToolStripTextBox8
        Me.MSBranchToolStripTextBox8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox8.Name = "MSBranchToolStripTextBox8"
        Me.MSBranchToolStripTextBox8.Size = New System.Drawing.Size(100, 25)
        'MSVoucherNameToolStripLabel8
        Me.MSVoucherNameToolStripLabel8.Name = "MSVoucherNameToolStripLabel8"
        Me.MSVoucherNameToolStripLabel8.Size = New System.Drawing.Size(102, 22)
        Me.MSVoucherNameToolStripLabel8.Text = "MSVoucherName:"
        'MSVoucherNameToolStripTextBox8
        Me.MSVoucherNameToolStripTextBox8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherNameToolStripTextBox8.Name = "MSVoucherNameToolStripTextBox8"
        Me.MSVoucherNameToolStripTextBox8.Size = New System.Drawing.Size(100, 25)
        'MSRef7ToolStripLabel
        Me.MSRef7ToolStripLabel.Name = "MSRef7ToolStripLabel"
        Me.MSRef7ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.MSRef7ToolStripLabel.Text = "MSRef7:"
        'MSRef7ToolStripTextBox
        Me.MSRef7ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSRef7ToolStripTextBox.Name = "MSRef7ToolStripTextBox"
        Me.MSRef7ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'FillByMSRef7ToolStripButton
        Me.FillByMSRef7ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSRef7ToolStripButton.Name = "FillByMSRef7ToolStripButton"
        Me.FillByMSRef7ToolStripButton.Size = New System.Drawing.Size(79, 22)
        Me.FillByMSRef7ToolStripButton.Text = "FillByMSRef7"
        'FillByMSRef8ToolStrip
        Me.FillByMSRef8ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel9, Me.MSBranchToolStripTextBox9, Me.MSVoucherNameToolStripLabel9, Me.MSVoucherNameToolStripTextBox9, Me.MSRef8ToolStripLabel, Me.MSRef8ToolStripTextBox, Me.FillByMSRef8ToolStripButton})
        Me.FillByMSRef8ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSRef8ToolStrip.Name = "FillByMSRef8ToolStrip"
        Me.FillByMSRef8ToolStrip.Size = New System.Drawing.Size(1255, 25)
        Me.FillByMSRef8ToolStrip.TabIndex = 394
        Me.FillByMSRef8ToolStrip.Text = "FillByMSRef8ToolStrip"
        Me.FillByMSRef8ToolStrip.Visible = False
        'MSBranchToolStripLabel9
        Me.MSBranchToolStripLabel9.Name = "MSBranchToolStripLabel9"
        Me.MSBranchToolStripLabel9.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel9.Text = "MSBranch:"
        'MSBranchToolStripTextBox9
        Me.MSBranchToolStripTextBox9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox9.Name = "MSBranchToolStripTextBox9"
        Me.MSBranchToolStripTextBox9.Size = New System.Drawing.Size(100, 25)
        'MSVoucherNameToolStripLabel9
        Me.MSVoucherNameToolStripLabel9.Name = "MSVoucherNameToolStripLabel9"
        Me.MSVoucherNameToolStripLabel9.Size = New System.Drawing.Size(102, 22)
        Me.MSVoucherNameToolStripLabel9.Text = "MSVoucherName:"
        'MSVoucherNameToolStripTextBox9
        Me.MSVoucherNameToolStripTextBox9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherNameToolStripTextBox9.Name = "MSVoucherNameToolStripTextBox9"
        Me.MSVoucherNameToolStripTextBox9.Size = New System.Drawing.Size(100, 25)
        'MSRef8ToolStripLabel
        Me.MSRef8ToolStripLabel.Name = "MSRef8ToolStripLabel"
        Me.MSRef8ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.MSRef8ToolStripLabel.Text = "MSRef8:"
        'MSRef8ToolStripTextBox
        Me.MSRef8ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSRef8ToolStripTextBox.Name = "MSRef8ToolStripTextBox"
        Me.MSRef8ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'FillByMSRef8ToolStripButton
        Me.FillByMSRef8ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSRef8ToolStripButton.Name = "FillByMSRef8ToolStripButton"
        Me.FillByMSRef8ToolStripButton.Size = New System.Drawing.Size(79, 22)
        Me.FillByMSRef8ToolStripButton.Text = "FillByMSRef8"
        'FillByMSRef9ToolStrip
        Me.FillByMSRef9ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel10, Me.MSBranchToolStripTextBox10, Me.MSVoucherNameToolStripLabel10, Me.MSVoucherNameToolStripTextBox10, Me.MSRef9ToolStripLabel, Me.MSRef9ToolStripTextBox, Me.FillByMSRef9ToolStripButton})
        Me.FillByMSRef9ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSRef9ToolStrip.Name = "FillByMSRef9ToolStrip"
        Me.FillByMSRef9ToolStrip.Size = New System.Drawing.Size(1255, 25)
        Me.FillByMSRef9ToolStrip.TabIndex = 395
        Me.FillByMSRef9ToolStrip.Text = "FillByMSRef9ToolStrip"
        Me.FillByMSRef9ToolStrip.Visible = False
        'MSBranchToolStripLabel10
        Me.MSBranchToolStripLabel10.Name = "MSBranchToolStripLabel10"
        Me.MSBranchToolStripLabel10.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel10.Text = "MSBranch:"
        'MSBranchToolStripTextBox10
        Me.MSBranchToolStripTextBox10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox10.Name = "MSBranchToolStripTextBox10"
        Me.MSBranchToolStripTextBox10.Size = New System.Drawing.Size(100, 25)
        'MSVoucherNameToolStripLabel10
        Me.MSVoucherNameToolStripLabel10.Name = "MSVoucherNameToolStripLabel10"
        Me.MSVoucherNameToolStripLabel10.Size = New System.Drawing.Size(102, 22)
        Me.MSVoucherNameToolStripLabel10.Text = "MSVoucherName:"
        'MSVoucherNameToolStripTextBox10
        Me.MSVoucherNameToolStripTextBox10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherNameToolStripTextBox10.Name = "MSVoucherNameToolStripTextBox10"
        Me.MSVoucherNameToolStripTextBox10.Size = New System.Drawing.Size(100, 25)
        'MSRef9ToolStripLabel
        Me.MSRef9ToolStripLabel.Name = "MSRef9ToolStripLabel"
        Me.MSRef9ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.MSRef9ToolStripLabel.Text = "MSRef9:"
        'MSRef9ToolStripTextBox
        Me.MSRef9ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSRef9ToolStripTextBox.Name = "MSRef9ToolStripTextBox"
        Me.MSRef9ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'FillByMSRef9ToolStripButton
        Me.FillByMSRef9ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSRef9ToolStripButton.Name = "FillByMSRef9ToolStripButton"
        Me.FillByMSRef9ToolStripButton.Size = New System.Drawing.Size(79, 22)
        Me.FillByMSRef9ToolStripButton.Text = "FillByMSRef9"
        'FillByMSRef10ToolStrip
        Me.FillByMSRef10ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel11, Me.MSBranchToolStripTextBox11, Me.MSVoucherNameToolStripLabel11, Me.MSVoucherNameToolStripTextBox11, Me.MSRef10ToolStripLabel, Me.MSRef10ToolStripTextBox, Me.FillByMSRef10ToolStripButton})
        Me.FillByMSRef10ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSRef10ToolStrip.Name = "FillByMSRef10ToolStrip"
        Me.FillByMSRef10ToolStrip.Size = New System.Drawing.Size(1255, 25)
        Me.FillByMSRef10ToolStrip.TabIndex = 396
        Me.FillByMSRef10ToolStrip.Text = "FillByMSRef10ToolStrip"
        Me.FillByMSRef10ToolStrip.Visible = False
        'MSBranchToolStripLabel11
        Me.MSBranchToolStripLabel11.Name = "MSBranchToolStripLabel11"
        Me.MSBranchToolStripLabel11.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel11.Text = "MSBranch:"
        'MSBranchToolStripTextBox11
        Me.MSBranchToolStripTextBox11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox11.Name = "MSBranchToolStripTextBox11"
        Me.MSBranchToolStripTextBox11.Size = New System.Drawing.Size(100, 25)
        'MSVoucherNameToolStripLabel11
        Me.MSVoucherNameToolStripLabel11.Name = "MSVoucherNameToolStripLabel11"
        Me.MSVoucherNameToolStripLabel11.Size = New System.Drawing.Size(102, 22)
        Me.MSVoucherNameToolStripLabel11.Text = "MSVoucherName:"
        'MSVoucherNameToolStripTextBox11
        Me.MSVoucherNameToolStripTextBox11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherNameToolStripTextBox11.Name = "MSVoucherNameToolStripTextBox11"
        Me.MSVoucherNameToolStripTextBox11.Size = New System.Drawing.Size(100, 25)
        'MSRef10ToolStripLabel
        Me.MSRef10ToolStripLabel.Name = "MSRef10ToolStripLabel"
        Me.MSRef10ToolStripLabel.Size = New System.Drawing.Size(56, 22)
        Me.MSRef10ToolStripLabel.Text = "MSRef10:"
        'MSRef10ToolStripTextBox
        Me.MSRef10ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSRef10ToolStripTextBox.Name = "MSRef10ToolStripTextBox"
        Me.MSRef10ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        'FillByMSRef10ToolStripButton
        Me.FillByMSRef10ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSRef10ToolStripButton.Name = "FillByMSRef10ToolStripButton"
        Me.FillByMSRef10ToolStripButton.Size = New System.Drawing.Size(85, 22)
        Me.FillByMSRef10ToolStripButton.Text = "FillByMSRef10"
        'Button4
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(851, -1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(81, 33)
        Me.Button4.TabIndex = 413
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        'MoveLbl
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(932, 33)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  Search"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'RectangleShape2
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 5
        Me.RectangleShape2.Location = New System.Drawing.Point(1104, 553)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(11, 18)
        'ShapeContainer1
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(932, 625)
        Me.ShapeContainer1.TabIndex = 415
        Me.ShapeContainer1.TabStop = False
        'OpenBtn
        Me.OpenBtn.BackColor = System.Drawing.Color.Teal
        Me.OpenBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.OpenBtn.FlatAppearance.BorderSize = 0
        Me.OpenBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.OpenBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.OpenBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OpenBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenBtn.ForeColor = System.Drawing.Color.White
        Me.OpenBtn.Location = New System.Drawing.Point(769, 538)
        Me.OpenBtn.Name = "OpenBtn"
        Me.OpenBtn.Size = New System.Drawing.Size(151, 75)
        Me.OpenBtn.TabIndex = 676
        Me.OpenBtn.Text = "Open"
        Me.OpenBtn.UseVisualStyleBackColor = False
        'SearchVoucherFrm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(932, 625)
        Me.Controls.Add(Me.OpenBtn)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.VCRefHeadDataGridView)
        Me.Controls.Add(Me.TodayPic)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TransactionSingleTBLDataGridView)
        Me.Controls.Add(Me.FillByMSRef10ToolStrip)
        Me.Controls.Add(Me.FillByMSRef9ToolStrip)
        Me.Controls.Add(Me.FillByMSRef8ToolStrip)
        Me.Controls.Add(Me.FillByMSRef7ToolStrip)
        Me.Controls.Add(Me.FillByMSRef6ToolStrip)
        Me.Controls.Add(Me.FillByMSRef5ToolStrip)
        Me.Controls.Add(Me.FillByMSRef4ToolStrip)
        Me.Controls.Add(Me.FillByMSRef3ToolStrip)
        Me.Controls.Add(Me.FillByMSRef2ToolStrip)
        Me.Controls.Add(Me.FillByMSRef1ToolStrip)
        Me.Controls.Add(Me.FillByMSReferenceBVRToolStrip)
        Me.Controls.Add(Me.FillByMSReferenceToolStrip)
        Me.Controls.Add(Me.FillByRefToolStrip)
        Me.Controls.Add(Me.FillByMSVoucherNameMSBranchToolStrip)
        Me.Controls.Add(Me.TransactionSingleTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SearchVoucherFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SearchVoucherFrm"
        CType(Me.TransactionSingleTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransactionSingleTBLBindingNavigator.ResumeLayout(False)
        Me.TransactionSingleTBLBindingNavigator.PerformLayout()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByMSVoucherNameMSBranchToolStrip.ResumeLayout(False)
        Me.FillByMSVoucherNameMSBranchToolStrip.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.VCRefHeadDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCRefHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByRefToolStrip.ResumeLayout(False)
        Me.FillByRefToolStrip.PerformLayout()
        Me.FillByMSReferenceToolStrip.ResumeLayout(False)
        Me.FillByMSReferenceToolStrip.PerformLayout()
        Me.FillByMSReferenceBVRToolStrip.ResumeLayout(False)
        Me.FillByMSReferenceBVRToolStrip.PerformLayout()
        Me.FillByMSRef1ToolStrip.ResumeLayout(False)
        Me.FillByMSRef1ToolStrip.PerformLayout()
        Me.FillByMSRef2ToolStrip.ResumeLayout(False)
        Me.FillByMSRef2ToolStrip.PerformLayout()
        Me.FillByMSRef3ToolStrip.ResumeLayout(False)
        Me.FillByMSRef3ToolStrip.PerformLayout()
        Me.FillByMSRef4ToolStrip.ResumeLayout(False)
        Me.FillByMSRef4ToolStrip.PerformLayout()
        Me.FillByMSRef5ToolStrip.ResumeLayout(False)
        Me.FillByMSRef5ToolStrip.PerformLayout()
        Me.FillByMSRef6ToolStrip.ResumeLayout(False)
        Me.FillByMSRef6ToolStrip.PerformLayout()
        Me.FillByMSRef7ToolStrip.ResumeLayout(False)
        Me.FillByMSRef7ToolStrip.PerformLayout()
        Me.FillByMSRef8ToolStrip.ResumeLayout(False)
        Me.FillByMSRef8ToolStrip.PerformLayout()
        Me.FillByMSRef9ToolStrip.ResumeLayout(False)
        Me.FillByMSRef9ToolStrip.PerformLayout()
        Me.FillByMSRef10ToolStrip.ResumeLayout(False)
        Me.FillByMSRef10ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
