Partial Class BillWiseSettle02
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim LedStatusLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BillWiseSettle02))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LedgerMainTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.LedgerMainTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerMainTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn145 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn147 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn149 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn150 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn151 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn152 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn153 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn154 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn155 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn157 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn158 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn159 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn160 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn161 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn162 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn163 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn164 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn165 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn166 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn167 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn168 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SettledVoucher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SettledVoucherNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillByLedLedgerNameLedBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerNameLedBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerNameLedBranchLedStatusToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.BVSettleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SettledVCName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SetleBillReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SetleVCDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BVSettleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FillByToolStrip = New System.Windows.Forms.ToolStrip()
        Me.SettledVCTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.SettledVCTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.SettledVCNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.SettledVCNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.BranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.BranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MasterVoucherToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MasterVoucherToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MasterVCNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MasterVCNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.BranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.BranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.totelsettlebill = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn169 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn170 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn171 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn172 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn173 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn174 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn175 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.BillNo = New System.Windows.Forms.Label()
        Me.BillName = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DeleteSettleBtn = New System.Windows.Forms.Button()
        Me.SettledTot = New System.Windows.Forms.Label()
        Me.backvoucheramt = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.partynametxt = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.backvouchername = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.backvoucherno = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BalAmtt = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AddSettleBtn = New System.Windows.Forms.Button()
        Me.SettleAmt = New System.Windows.Forms.TextBox()
        Me.SettlecAmtt = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.enteredamt = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LedStatusTextBox = New System.Windows.Forms.TextBox()
        Me.FillByAllSettledToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherTypeToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherTypeToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType2ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType2ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType3ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType3ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType4ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType4ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType5ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType5ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedStatusToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedStatusToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByAllSettledToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.AllNonSettledToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherTypeToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherTypeToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType2ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType2ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType3ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType3ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType4ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType4ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType5ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType5ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedStatusToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedStatusToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.AllNonSettledToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.partytype = New System.Windows.Forms.Button()
        Me.crledtext = New System.Windows.Forms.TextBox()
        Me.drledtxt = New System.Windows.Forms.TextBox()
        Me.drledtergrouptxt = New System.Windows.Forms.TextBox()
        Me.crledgrouptxt = New System.Windows.Forms.TextBox()
        Me.VcNameTxt = New System.Windows.Forms.TextBox()
        Me.VcNoTxt = New System.Windows.Forms.TextBox()
        Me.printpermission = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.NarrationTXT = New System.Windows.Forms.TextBox()
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BVSettleTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BVSettleTableAdapter()
        Me.FillByAllToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerNameToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerNameToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedBranchToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType3ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType3ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType4ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType4ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType5ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType5ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType6ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType6ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedVoucherType7ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedVoucherType7ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByAllToolStripButton = New System.Windows.Forms.ToolStripButton()
        LedStatusLabel = New System.Windows.Forms.Label()
        CType(Me.LedgerMainTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerMainTBLBindingNavigator.SuspendLayout()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByLedLedgerNameLedBranchToolStrip.SuspendLayout()
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.SuspendLayout()
        CType(Me.BVSettleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BVSettleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByToolStrip.SuspendLayout()
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.FillByAllSettledToolStrip.SuspendLayout()
        Me.AllNonSettledToolStrip.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.FillByAllToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'LedStatusLabel
        '
        LedStatusLabel.AutoSize = True
        LedStatusLabel.Location = New System.Drawing.Point(266, 595)
        LedStatusLabel.Name = "LedStatusLabel"
        LedStatusLabel.Size = New System.Drawing.Size(61, 13)
        LedStatusLabel.TabIndex = 0
        LedStatusLabel.Text = "Led Status:"
        '
        'LedgerMainTBLBindingNavigator
        '
        Me.LedgerMainTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LedgerMainTBLBindingNavigator.BindingSource = Me.LedgerMainTBLBindingSource
        Me.LedgerMainTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LedgerMainTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LedgerMainTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LedgerMainTBLBindingNavigatorSaveItem})
        Me.LedgerMainTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LedgerMainTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LedgerMainTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LedgerMainTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LedgerMainTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LedgerMainTBLBindingNavigator.Name = "LedgerMainTBLBindingNavigator"
        Me.LedgerMainTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LedgerMainTBLBindingNavigator.Size = New System.Drawing.Size(1142, 25)
        Me.LedgerMainTBLBindingNavigator.TabIndex = 1
        Me.LedgerMainTBLBindingNavigator.Text = "BindingNavigator1"
        Me.LedgerMainTBLBindingNavigator.Visible = False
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
        'LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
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
        'LedgerMainTBLBindingNavigatorSaveItem
        '
        Me.LedgerMainTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LedgerMainTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("LedgerMainTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LedgerMainTBLBindingNavigatorSaveItem.Name = "LedgerMainTBLBindingNavigatorSaveItem"
        Me.LedgerMainTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LedgerMainTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'LedgerMainTBLDataGridView
        '
        Me.LedgerMainTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerMainTBLDataGridView.AllowUserToDeleteRows = False
        Me.LedgerMainTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerMainTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LedgerMainTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerMainTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168, Me.SettledVoucher, Me.SettledVoucherNo})
        Me.LedgerMainTBLDataGridView.DataSource = Me.LedgerMainTBLBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerMainTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.LedgerMainTBLDataGridView.Location = New System.Drawing.Point(10, 45)
        Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
        Me.LedgerMainTBLDataGridView.ReadOnly = True
        Me.LedgerMainTBLDataGridView.RowHeadersVisible = False
        Me.LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerMainTBLDataGridView.Size = New System.Drawing.Size(777, 425)
        Me.LedgerMainTBLDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "LedID"
        Me.DataGridViewTextBoxColumn142.HeaderText = "LedID"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.ReadOnly = True
        Me.DataGridViewTextBoxColumn142.Visible = False
        Me.DataGridViewTextBoxColumn142.Width = 5
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "LedVoucherName"
        Me.DataGridViewTextBoxColumn143.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.ReadOnly = True
        Me.DataGridViewTextBoxColumn143.Width = 80
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "LedVoucherType"
        Me.DataGridViewTextBoxColumn144.HeaderText = "LedVoucherType"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        Me.DataGridViewTextBoxColumn144.ReadOnly = True
        Me.DataGridViewTextBoxColumn144.Visible = False
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "LedBranch"
        Me.DataGridViewTextBoxColumn145.HeaderText = "LedBranch"
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        Me.DataGridViewTextBoxColumn145.ReadOnly = True
        Me.DataGridViewTextBoxColumn145.Visible = False
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn146.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        Me.DataGridViewTextBoxColumn146.ReadOnly = True
        Me.DataGridViewTextBoxColumn146.Width = 80
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "LedVoucherNumber"
        Me.DataGridViewTextBoxColumn147.HeaderText = "Vc No"
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        Me.DataGridViewTextBoxColumn147.ReadOnly = True
        Me.DataGridViewTextBoxColumn147.Width = 60
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "LedLedgerName"
        Me.DataGridViewTextBoxColumn148.HeaderText = "LedLedgerName"
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        Me.DataGridViewTextBoxColumn148.ReadOnly = True
        Me.DataGridViewTextBoxColumn148.Visible = False
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "LedDr"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N3"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn149.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn149.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        Me.DataGridViewTextBoxColumn149.ReadOnly = True
        Me.DataGridViewTextBoxColumn149.Width = 70
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "LedCr"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle6.Format = "N3"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn150.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn150.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        Me.DataGridViewTextBoxColumn150.ReadOnly = True
        Me.DataGridViewTextBoxColumn150.Width = 70
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.DataPropertyName = "LedBalance"
        Me.DataGridViewTextBoxColumn151.HeaderText = "LedBalance"
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        Me.DataGridViewTextBoxColumn151.ReadOnly = True
        Me.DataGridViewTextBoxColumn151.Visible = False
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "LedNarration"
        Me.DataGridViewTextBoxColumn152.HeaderText = "LedNarration"
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        Me.DataGridViewTextBoxColumn152.ReadOnly = True
        Me.DataGridViewTextBoxColumn152.Visible = False
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "LedInwords"
        Me.DataGridViewTextBoxColumn153.HeaderText = "LedInwords"
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        Me.DataGridViewTextBoxColumn153.ReadOnly = True
        Me.DataGridViewTextBoxColumn153.Visible = False
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "LedGroup"
        Me.DataGridViewTextBoxColumn154.HeaderText = "LedGroup"
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        Me.DataGridViewTextBoxColumn154.ReadOnly = True
        Me.DataGridViewTextBoxColumn154.Visible = False
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "LedUnder"
        Me.DataGridViewTextBoxColumn155.HeaderText = "LedUnder"
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        Me.DataGridViewTextBoxColumn155.ReadOnly = True
        Me.DataGridViewTextBoxColumn155.Visible = False
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "LedSettledAmt"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N3"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn156.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn156.HeaderText = "Settled Amt"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        Me.DataGridViewTextBoxColumn156.ReadOnly = True
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "LedBalanceAmt"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N3"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn157.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn157.HeaderText = "Balance Amt"
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        Me.DataGridViewTextBoxColumn157.ReadOnly = True
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "LedStatus"
        Me.DataGridViewTextBoxColumn158.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        Me.DataGridViewTextBoxColumn158.ReadOnly = True
        Me.DataGridViewTextBoxColumn158.Width = 80
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "LedUser"
        Me.DataGridViewTextBoxColumn159.HeaderText = "LedUser"
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        Me.DataGridViewTextBoxColumn159.ReadOnly = True
        Me.DataGridViewTextBoxColumn159.Visible = False
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "LedBank"
        Me.DataGridViewTextBoxColumn160.HeaderText = "LedBank"
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        Me.DataGridViewTextBoxColumn160.ReadOnly = True
        Me.DataGridViewTextBoxColumn160.Visible = False
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "LedChqNo"
        Me.DataGridViewTextBoxColumn161.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        Me.DataGridViewTextBoxColumn161.ReadOnly = True
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "LedChqDate"
        Me.DataGridViewTextBoxColumn162.HeaderText = "LedChqDate"
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        Me.DataGridViewTextBoxColumn162.ReadOnly = True
        Me.DataGridViewTextBoxColumn162.Visible = False
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "LedReconDate"
        Me.DataGridViewTextBoxColumn163.HeaderText = "LedReconDate"
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        Me.DataGridViewTextBoxColumn163.ReadOnly = True
        Me.DataGridViewTextBoxColumn163.Visible = False
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "LedReconStatus"
        Me.DataGridViewTextBoxColumn164.HeaderText = "LedReconStatus"
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        Me.DataGridViewTextBoxColumn164.ReadOnly = True
        Me.DataGridViewTextBoxColumn164.Visible = False
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "LedReconDescription"
        Me.DataGridViewTextBoxColumn165.HeaderText = "LedReconDescription"
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        Me.DataGridViewTextBoxColumn165.ReadOnly = True
        Me.DataGridViewTextBoxColumn165.Visible = False
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "LedSNo"
        Me.DataGridViewTextBoxColumn166.HeaderText = "LedSNo"
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        Me.DataGridViewTextBoxColumn166.ReadOnly = True
        Me.DataGridViewTextBoxColumn166.Visible = False
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "LedIdendify"
        Me.DataGridViewTextBoxColumn167.HeaderText = "LedIdendify"
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        Me.DataGridViewTextBoxColumn167.ReadOnly = True
        Me.DataGridViewTextBoxColumn167.Visible = False
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "Ledger2"
        Me.DataGridViewTextBoxColumn168.HeaderText = "Ledger2"
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        Me.DataGridViewTextBoxColumn168.ReadOnly = True
        Me.DataGridViewTextBoxColumn168.Visible = False
        '
        'SettledVoucher
        '
        Me.SettledVoucher.DataPropertyName = "SettledVoucher"
        Me.SettledVoucher.HeaderText = "SettledVoucher"
        Me.SettledVoucher.Name = "SettledVoucher"
        Me.SettledVoucher.ReadOnly = True
        Me.SettledVoucher.Visible = False
        '
        'SettledVoucherNo
        '
        Me.SettledVoucherNo.DataPropertyName = "SettledVoucherNo"
        Me.SettledVoucherNo.HeaderText = "SettledVoucherNo"
        Me.SettledVoucherNo.Name = "SettledVoucherNo"
        Me.SettledVoucherNo.ReadOnly = True
        Me.SettledVoucherNo.Visible = False
        '
        'FillByLedLedgerNameLedBranchToolStrip
        '
        Me.FillByLedLedgerNameLedBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel, Me.LedLedgerNameToolStripTextBox, Me.LedBranchToolStripLabel, Me.LedBranchToolStripTextBox, Me.FillByLedLedgerNameLedBranchToolStripButton})
        Me.FillByLedLedgerNameLedBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerNameLedBranchToolStrip.Name = "FillByLedLedgerNameLedBranchToolStrip"
        Me.FillByLedLedgerNameLedBranchToolStrip.Size = New System.Drawing.Size(1141, 25)
        Me.FillByLedLedgerNameLedBranchToolStrip.TabIndex = 3
        Me.FillByLedLedgerNameLedBranchToolStrip.Text = "FillByLedLedgerNameLedBranchToolStrip"
        Me.FillByLedLedgerNameLedBranchToolStrip.Visible = False
        '
        'LedLedgerNameToolStripLabel
        '
        Me.LedLedgerNameToolStripLabel.Name = "LedLedgerNameToolStripLabel"
        Me.LedLedgerNameToolStripLabel.Size = New System.Drawing.Size(97, 22)
        Me.LedLedgerNameToolStripLabel.Text = "LedLedgerName:"
        '
        'LedLedgerNameToolStripTextBox
        '
        Me.LedLedgerNameToolStripTextBox.Name = "LedLedgerNameToolStripTextBox"
        Me.LedLedgerNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedBranchToolStripLabel
        '
        Me.LedBranchToolStripLabel.Name = "LedBranchToolStripLabel"
        Me.LedBranchToolStripLabel.Size = New System.Drawing.Size(66, 22)
        Me.LedBranchToolStripLabel.Text = "LedBranch:"
        '
        'LedBranchToolStripTextBox
        '
        Me.LedBranchToolStripTextBox.Name = "LedBranchToolStripTextBox"
        Me.LedBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedLedgerNameLedBranchToolStripButton
        '
        Me.FillByLedLedgerNameLedBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerNameLedBranchToolStripButton.Name = "FillByLedLedgerNameLedBranchToolStripButton"
        Me.FillByLedLedgerNameLedBranchToolStripButton.Size = New System.Drawing.Size(182, 22)
        Me.FillByLedLedgerNameLedBranchToolStripButton.Text = "FillByLedLedgerNameLedBranch"
        '
        'FillByLedLedgerNameLedBranchLedStatusToolStrip
        '
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel1, Me.LedLedgerNameToolStripTextBox1, Me.LedBranchToolStripLabel1, Me.LedBranchToolStripTextBox1, Me.LedStatusToolStripLabel, Me.LedStatusToolStripTextBox, Me.FillByLedLedgerNameLedBranchLedStatusToolStripButton})
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.Name = "FillByLedLedgerNameLedBranchLedStatusToolStrip"
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.Size = New System.Drawing.Size(1150, 25)
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.TabIndex = 5
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.Text = "FillByLedLedgerNameLedBranchLedStatusToolStrip"
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.Visible = False
        '
        'LedLedgerNameToolStripLabel1
        '
        Me.LedLedgerNameToolStripLabel1.Name = "LedLedgerNameToolStripLabel1"
        Me.LedLedgerNameToolStripLabel1.Size = New System.Drawing.Size(97, 22)
        Me.LedLedgerNameToolStripLabel1.Text = "LedLedgerName:"
        '
        'LedLedgerNameToolStripTextBox1
        '
        Me.LedLedgerNameToolStripTextBox1.Name = "LedLedgerNameToolStripTextBox1"
        Me.LedLedgerNameToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedBranchToolStripLabel1
        '
        Me.LedBranchToolStripLabel1.Name = "LedBranchToolStripLabel1"
        Me.LedBranchToolStripLabel1.Size = New System.Drawing.Size(66, 22)
        Me.LedBranchToolStripLabel1.Text = "LedBranch:"
        '
        'LedBranchToolStripTextBox1
        '
        Me.LedBranchToolStripTextBox1.Name = "LedBranchToolStripTextBox1"
        Me.LedBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedStatusToolStripLabel
        '
        Me.LedStatusToolStripLabel.Name = "LedStatusToolStripLabel"
        Me.LedStatusToolStripLabel.Size = New System.Drawing.Size(61, 22)
        Me.LedStatusToolStripLabel.Text = "LedStatus:"
        '
        'LedStatusToolStripTextBox
        '
        Me.LedStatusToolStripTextBox.Name = "LedStatusToolStripTextBox"
        Me.LedStatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedLedgerNameLedBranchLedStatusToolStripButton
        '
        Me.FillByLedLedgerNameLedBranchLedStatusToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerNameLedBranchLedStatusToolStripButton.Name = "FillByLedLedgerNameLedBranchLedStatusToolStripButton"
        Me.FillByLedLedgerNameLedBranchLedStatusToolStripButton.Size = New System.Drawing.Size(233, 22)
        Me.FillByLedLedgerNameLedBranchLedStatusToolStripButton.Text = "FillByLedLedgerNameLedBranchLedStatus"
        '
        'BVSettleDataGridView
        '
        Me.BVSettleDataGridView.AllowUserToAddRows = False
        Me.BVSettleDataGridView.AllowUserToDeleteRows = False
        Me.BVSettleDataGridView.AutoGenerateColumns = False
        Me.BVSettleDataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.BVSettleDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BVSettleDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.BVSettleDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.BVSettleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BVSettleDataGridView.ColumnHeadersVisible = False
        Me.BVSettleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.SettledVCName, Me.SetleBillReference, Me.SetleVCDate})
        Me.BVSettleDataGridView.DataSource = Me.BVSettleBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BVSettleDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.BVSettleDataGridView.Location = New System.Drawing.Point(11, 274)
        Me.BVSettleDataGridView.Name = "BVSettleDataGridView"
        Me.BVSettleDataGridView.ReadOnly = True
        Me.BVSettleDataGridView.RowHeadersVisible = False
        Me.BVSettleDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BVSettleDataGridView.Size = New System.Drawing.Size(326, 180)
        Me.BVSettleDataGridView.TabIndex = 553
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MasterVoucher"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MasterVCNo"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn4.HeaderText = "VcNo"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "SettledVCType"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "SettledVCNo"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn10.HeaderText = "VC No"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 60
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "SettleAmount"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "n2"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn11.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Branch"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'SettledVCName
        '
        Me.SettledVCName.DataPropertyName = "SettledVCName"
        Me.SettledVCName.HeaderText = "SettledVCName"
        Me.SettledVCName.Name = "SettledVCName"
        Me.SettledVCName.ReadOnly = True
        Me.SettledVCName.Visible = False
        '
        'SetleBillReference
        '
        Me.SetleBillReference.DataPropertyName = "SetleBillReference"
        Me.SetleBillReference.HeaderText = "SetleBillReference"
        Me.SetleBillReference.Name = "SetleBillReference"
        Me.SetleBillReference.ReadOnly = True
        Me.SetleBillReference.Visible = False
        '
        'SetleVCDate
        '
        Me.SetleVCDate.DataPropertyName = "SetleVCDate"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SetleVCDate.DefaultCellStyle = DataGridViewCellStyle13
        Me.SetleVCDate.HeaderText = "Date"
        Me.SetleVCDate.Name = "SetleVCDate"
        Me.SetleVCDate.ReadOnly = True
        Me.SetleVCDate.Width = 80
        '
        'BVSettleBindingSource
        '
        Me.BVSettleBindingSource.DataMember = "BVSettle"
        Me.BVSettleBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'FillByToolStrip
        '
        Me.FillByToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettledVCTypeToolStripLabel, Me.SettledVCTypeToolStripTextBox, Me.SettledVCNoToolStripLabel, Me.SettledVCNoToolStripTextBox, Me.BranchToolStripLabel, Me.BranchToolStripTextBox, Me.FillByToolStripButton})
        Me.FillByToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByToolStrip.Name = "FillByToolStrip"
        Me.FillByToolStrip.Size = New System.Drawing.Size(1174, 25)
        Me.FillByToolStrip.TabIndex = 554
        Me.FillByToolStrip.Text = "FillByToolStrip"
        Me.FillByToolStrip.Visible = False
        '
        'SettledVCTypeToolStripLabel
        '
        Me.SettledVCTypeToolStripLabel.Name = "SettledVCTypeToolStripLabel"
        Me.SettledVCTypeToolStripLabel.Size = New System.Drawing.Size(85, 22)
        Me.SettledVCTypeToolStripLabel.Text = "SettledVCType:"
        '
        'SettledVCTypeToolStripTextBox
        '
        Me.SettledVCTypeToolStripTextBox.Name = "SettledVCTypeToolStripTextBox"
        Me.SettledVCTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'SettledVCNoToolStripLabel
        '
        Me.SettledVCNoToolStripLabel.Name = "SettledVCNoToolStripLabel"
        Me.SettledVCNoToolStripLabel.Size = New System.Drawing.Size(77, 22)
        Me.SettledVCNoToolStripLabel.Text = "SettledVCNo:"
        '
        'SettledVCNoToolStripTextBox
        '
        Me.SettledVCNoToolStripTextBox.Name = "SettledVCNoToolStripTextBox"
        Me.SettledVCNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'BranchToolStripLabel
        '
        Me.BranchToolStripLabel.Name = "BranchToolStripLabel"
        Me.BranchToolStripLabel.Size = New System.Drawing.Size(47, 22)
        Me.BranchToolStripLabel.Text = "Branch:"
        '
        'BranchToolStripTextBox
        '
        Me.BranchToolStripTextBox.Name = "BranchToolStripTextBox"
        Me.BranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByToolStripButton
        '
        Me.FillByToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByToolStripButton.Name = "FillByToolStripButton"
        Me.FillByToolStripButton.Size = New System.Drawing.Size(39, 22)
        Me.FillByToolStripButton.Text = "FillBy"
        '
        'FillByMasterVoucherMasterVCNoBranchToolStrip
        '
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MasterVoucherToolStripLabel, Me.MasterVoucherToolStripTextBox, Me.MasterVCNoToolStripLabel, Me.MasterVCNoToolStripTextBox, Me.BranchToolStripLabel1, Me.BranchToolStripTextBox1, Me.FillByMasterVoucherMasterVCNoBranchToolStripButton})
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Name = "FillByMasterVoucherMasterVCNoBranchToolStrip"
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Size = New System.Drawing.Size(1223, 25)
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.TabIndex = 556
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Text = "FillByMasterVoucherMasterVCNoBranchToolStrip"
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.Visible = False
        '
        'MasterVoucherToolStripLabel
        '
        Me.MasterVoucherToolStripLabel.Name = "MasterVoucherToolStripLabel"
        Me.MasterVoucherToolStripLabel.Size = New System.Drawing.Size(89, 22)
        Me.MasterVoucherToolStripLabel.Text = "MasterVoucher:"
        '
        'MasterVoucherToolStripTextBox
        '
        Me.MasterVoucherToolStripTextBox.Name = "MasterVoucherToolStripTextBox"
        Me.MasterVoucherToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MasterVCNoToolStripLabel
        '
        Me.MasterVCNoToolStripLabel.Name = "MasterVCNoToolStripLabel"
        Me.MasterVCNoToolStripLabel.Size = New System.Drawing.Size(77, 22)
        Me.MasterVCNoToolStripLabel.Text = "MasterVCNo:"
        '
        'MasterVCNoToolStripTextBox
        '
        Me.MasterVCNoToolStripTextBox.Name = "MasterVCNoToolStripTextBox"
        Me.MasterVCNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'BranchToolStripLabel1
        '
        Me.BranchToolStripLabel1.Name = "BranchToolStripLabel1"
        Me.BranchToolStripLabel1.Size = New System.Drawing.Size(47, 22)
        Me.BranchToolStripLabel1.Text = "Branch:"
        '
        'BranchToolStripTextBox1
        '
        Me.BranchToolStripTextBox1.Name = "BranchToolStripTextBox1"
        Me.BranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMasterVoucherMasterVCNoBranchToolStripButton
        '
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton.Name = "FillByMasterVoucherMasterVCNoBranchToolStripButton"
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton.Size = New System.Drawing.Size(222, 22)
        Me.FillByMasterVoucherMasterVCNoBranchToolStripButton.Text = "FillByMasterVoucherMasterVCNoBranch"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(1050, 0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(94, 33)
        Me.Button9.TabIndex = 562
        Me.Button9.Text = "X"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(1138, 33)
        Me.MoveLbl.TabIndex = 563
        Me.MoveLbl.Text = " Bill  Wise Settlement"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.DeleteSettleBtn)
        Me.Panel1.Controls.Add(Me.BVSettleDataGridView)
        Me.Panel1.Controls.Add(Me.SettledTot)
        Me.Panel1.Controls.Add(Me.backvoucheramt)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.partynametxt)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.backvouchername)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.backvoucherno)
        Me.Panel1.Location = New System.Drawing.Point(793, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(346, 541)
        Me.Panel1.TabIndex = 566
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Panel3.Controls.Add(Me.totelsettlebill)
        Me.Panel3.Controls.Add(Me.DataGridView1)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.BillNo)
        Me.Panel3.Controls.Add(Me.BillName)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(346, 177)
        Me.Panel3.TabIndex = 589
        '
        'totelsettlebill
        '
        Me.totelsettlebill.BackColor = System.Drawing.SystemColors.ControlDark
        Me.totelsettlebill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.totelsettlebill.ForeColor = System.Drawing.Color.Black
        Me.totelsettlebill.Location = New System.Drawing.Point(164, 146)
        Me.totelsettlebill.Name = "totelsettlebill"
        Me.totelsettlebill.Size = New System.Drawing.Size(173, 19)
        Me.totelsettlebill.TabIndex = 593
        Me.totelsettlebill.Text = "0"
        Me.totelsettlebill.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn169, Me.DataGridViewTextBoxColumn170, Me.DataGridViewTextBoxColumn171, Me.DataGridViewTextBoxColumn172, Me.DataGridViewTextBoxColumn173, Me.DataGridViewTextBoxColumn174, Me.DataGridViewTextBoxColumn175})
        Me.DataGridView1.DataSource = Me.BVSettleBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ScrollBar
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.ScrollBar
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Location = New System.Drawing.Point(11, 14)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(326, 113)
        Me.DataGridView1.TabIndex = 586
        '
        'DataGridViewTextBoxColumn169
        '
        Me.DataGridViewTextBoxColumn169.DataPropertyName = "BWID"
        Me.DataGridViewTextBoxColumn169.HeaderText = "BWID"
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        Me.DataGridViewTextBoxColumn169.ReadOnly = True
        Me.DataGridViewTextBoxColumn169.Visible = False
        '
        'DataGridViewTextBoxColumn170
        '
        Me.DataGridViewTextBoxColumn170.DataPropertyName = "MasterVoucher"
        Me.DataGridViewTextBoxColumn170.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        Me.DataGridViewTextBoxColumn170.ReadOnly = True
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "MasterVCNo"
        Me.DataGridViewTextBoxColumn171.HeaderText = "VC No"
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        Me.DataGridViewTextBoxColumn171.ReadOnly = True
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.DataPropertyName = "SettledVCType"
        Me.DataGridViewTextBoxColumn172.HeaderText = "Settled Vc"
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        Me.DataGridViewTextBoxColumn172.ReadOnly = True
        Me.DataGridViewTextBoxColumn172.Visible = False
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.DataPropertyName = "SettledVCNo"
        Me.DataGridViewTextBoxColumn173.HeaderText = "Settled VcNo"
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        Me.DataGridViewTextBoxColumn173.ReadOnly = True
        Me.DataGridViewTextBoxColumn173.Visible = False
        '
        'DataGridViewTextBoxColumn174
        '
        Me.DataGridViewTextBoxColumn174.DataPropertyName = "SettleAmount"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N3"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn174.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn174.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        Me.DataGridViewTextBoxColumn174.ReadOnly = True
        '
        'DataGridViewTextBoxColumn175
        '
        Me.DataGridViewTextBoxColumn175.DataPropertyName = "Branch"
        Me.DataGridViewTextBoxColumn175.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175"
        Me.DataGridViewTextBoxColumn175.ReadOnly = True
        Me.DataGridViewTextBoxColumn175.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(11, 146)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(153, 19)
        Me.Label13.TabIndex = 592
        Me.Label13.Text = "Total Settilement On This Bill"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BillNo
        '
        Me.BillNo.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BillNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BillNo.ForeColor = System.Drawing.Color.Black
        Me.BillNo.Location = New System.Drawing.Point(254, 130)
        Me.BillNo.Name = "BillNo"
        Me.BillNo.Size = New System.Drawing.Size(83, 15)
        Me.BillNo.TabIndex = 588
        Me.BillNo.Text = "0"
        Me.BillNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BillName
        '
        Me.BillName.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BillName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BillName.ForeColor = System.Drawing.Color.Black
        Me.BillName.Location = New System.Drawing.Point(45, 130)
        Me.BillName.Name = "BillName"
        Me.BillName.Size = New System.Drawing.Size(158, 15)
        Me.BillName.TabIndex = 590
        Me.BillName.Text = "0"
        Me.BillName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(204, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 15)
        Me.Label7.TabIndex = 587
        Me.Label7.Text = "Bill No"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(11, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 15)
        Me.Label4.TabIndex = 589
        Me.Label4.Text = "Bill"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(179, 507)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(132, 29)
        Me.Button1.TabIndex = 586
        Me.Button1.Text = "Save Settlement"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DeleteSettleBtn
        '
        Me.DeleteSettleBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DeleteSettleBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DeleteSettleBtn.FlatAppearance.BorderSize = 0
        Me.DeleteSettleBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.DeleteSettleBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DeleteSettleBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteSettleBtn.ForeColor = System.Drawing.Color.White
        Me.DeleteSettleBtn.Location = New System.Drawing.Point(45, 507)
        Me.DeleteSettleBtn.Name = "DeleteSettleBtn"
        Me.DeleteSettleBtn.Size = New System.Drawing.Size(132, 29)
        Me.DeleteSettleBtn.TabIndex = 585
        Me.DeleteSettleBtn.Text = "Delete Settlement"
        Me.DeleteSettleBtn.UseVisualStyleBackColor = False
        '
        'SettledTot
        '
        Me.SettledTot.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.SettledTot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettledTot.ForeColor = System.Drawing.Color.Black
        Me.SettledTot.Location = New System.Drawing.Point(70, 462)
        Me.SettledTot.Name = "SettledTot"
        Me.SettledTot.Size = New System.Drawing.Size(267, 29)
        Me.SettledTot.TabIndex = 578
        Me.SettledTot.Text = "0"
        Me.SettledTot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'backvoucheramt
        '
        Me.backvoucheramt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.backvoucheramt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.backvoucheramt.ForeColor = System.Drawing.Color.Black
        Me.backvoucheramt.Location = New System.Drawing.Point(76, 250)
        Me.backvoucheramt.Name = "backvoucheramt"
        Me.backvoucheramt.Size = New System.Drawing.Size(261, 15)
        Me.backvoucheramt.TabIndex = 584
        Me.backvoucheramt.Text = "0"
        Me.backvoucheramt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(10, 462)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 29)
        Me.Label11.TabIndex = 577
        Me.Label11.Text = "  Total "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 192)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(349, 15)
        Me.Label1.TabIndex = 566
        Me.Label1.Text = "SETTLEMENT DETAILS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(8, 250)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 15)
        Me.Label16.TabIndex = 583
        Me.Label16.Text = "Amount"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'partynametxt
        '
        Me.partynametxt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.partynametxt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.partynametxt.ForeColor = System.Drawing.Color.Black
        Me.partynametxt.Location = New System.Drawing.Point(76, 212)
        Me.partynametxt.Name = "partynametxt"
        Me.partynametxt.Size = New System.Drawing.Size(261, 15)
        Me.partynametxt.TabIndex = 582
        Me.partynametxt.Text = "0"
        Me.partynametxt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(8, 212)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 15)
        Me.Label10.TabIndex = 581
        Me.Label10.Text = "Party"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'backvouchername
        '
        Me.backvouchername.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.backvouchername.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.backvouchername.ForeColor = System.Drawing.Color.Black
        Me.backvouchername.Location = New System.Drawing.Point(76, 231)
        Me.backvouchername.Name = "backvouchername"
        Me.backvouchername.Size = New System.Drawing.Size(125, 15)
        Me.backvouchername.TabIndex = 580
        Me.backvouchername.Text = "0"
        Me.backvouchername.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(8, 231)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 15)
        Me.Label12.TabIndex = 579
        Me.Label12.Text = "Voucher"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(203, 231)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 15)
        Me.Label14.TabIndex = 577
        Me.Label14.Text = "Voucher No"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'backvoucherno
        '
        Me.backvoucherno.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.backvoucherno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.backvoucherno.ForeColor = System.Drawing.Color.Black
        Me.backvoucherno.Location = New System.Drawing.Point(271, 231)
        Me.backvoucherno.Name = "backvoucherno"
        Me.backvoucherno.Size = New System.Drawing.Size(66, 15)
        Me.backvoucherno.TabIndex = 578
        Me.backvoucherno.Text = "0"
        Me.backvoucherno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1195, 252)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 17)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1138, 572)
        Me.ShapeContainer1.TabIndex = 567
        Me.ShapeContainer1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'BalAmtt
        '
        Me.BalAmtt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BalAmtt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BalAmtt.ForeColor = System.Drawing.Color.Black
        Me.BalAmtt.Location = New System.Drawing.Point(541, 521)
        Me.BalAmtt.Name = "BalAmtt"
        Me.BalAmtt.Size = New System.Drawing.Size(241, 15)
        Me.BalAmtt.TabIndex = 571
        Me.BalAmtt.Text = "0"
        Me.BalAmtt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(473, 521)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 15)
        Me.Label6.TabIndex = 570
        Me.Label6.Text = "Balance Amt"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AddSettleBtn
        '
        Me.AddSettleBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AddSettleBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AddSettleBtn.FlatAppearance.BorderSize = 0
        Me.AddSettleBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.AddSettleBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AddSettleBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddSettleBtn.ForeColor = System.Drawing.Color.White
        Me.AddSettleBtn.Location = New System.Drawing.Point(673, 537)
        Me.AddSettleBtn.Name = "AddSettleBtn"
        Me.AddSettleBtn.Size = New System.Drawing.Size(109, 30)
        Me.AddSettleBtn.TabIndex = 569
        Me.AddSettleBtn.Text = "Add Settlement >>"
        Me.AddSettleBtn.UseVisualStyleBackColor = False
        '
        'SettleAmt
        '
        Me.SettleAmt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SettleAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettleAmt.Location = New System.Drawing.Point(60, 3)
        Me.SettleAmt.Name = "SettleAmt"
        Me.SettleAmt.Size = New System.Drawing.Size(136, 24)
        Me.SettleAmt.TabIndex = 568
        Me.SettleAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SettlecAmtt
        '
        Me.SettlecAmtt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.SettlecAmtt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettlecAmtt.ForeColor = System.Drawing.Color.Black
        Me.SettlecAmtt.Location = New System.Drawing.Point(541, 505)
        Me.SettlecAmtt.Name = "SettlecAmtt"
        Me.SettlecAmtt.Size = New System.Drawing.Size(241, 15)
        Me.SettlecAmtt.TabIndex = 573
        Me.SettlecAmtt.Text = "0"
        Me.SettlecAmtt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(473, 505)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 15)
        Me.Label3.TabIndex = 572
        Me.Label3.Text = "Settled Amt"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'enteredamt
        '
        Me.enteredamt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.enteredamt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.enteredamt.ForeColor = System.Drawing.Color.Black
        Me.enteredamt.Location = New System.Drawing.Point(541, 489)
        Me.enteredamt.Name = "enteredamt"
        Me.enteredamt.Size = New System.Drawing.Size(241, 15)
        Me.enteredamt.TabIndex = 575
        Me.enteredamt.Text = "0"
        Me.enteredamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(473, 489)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 15)
        Me.Label5.TabIndex = 574
        Me.Label5.Text = "Entered Amt"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.SettleAmt)
        Me.Panel2.Location = New System.Drawing.Point(473, 537)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 30)
        Me.Panel2.TabIndex = 576
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 30)
        Me.Label8.TabIndex = 569
        Me.Label8.Text = "  Amount"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedStatusTextBox
        '
        Me.LedStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerMainTBLBindingSource, "LedStatus", True))
        Me.LedStatusTextBox.Enabled = False
        Me.LedStatusTextBox.Location = New System.Drawing.Point(269, 611)
        Me.LedStatusTextBox.Name = "LedStatusTextBox"
        Me.LedStatusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedStatusTextBox.TabIndex = 1
        '
        'FillByAllSettledToolStrip
        '
        Me.FillByAllSettledToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel3, Me.LedLedgerNameToolStripTextBox3, Me.LedBranchToolStripLabel3, Me.LedBranchToolStripTextBox3, Me.LedVoucherTypeToolStripLabel1, Me.LedVoucherTypeToolStripTextBox1, Me.LedVoucherType2ToolStripLabel1, Me.LedVoucherType2ToolStripTextBox1, Me.LedVoucherType3ToolStripLabel1, Me.LedVoucherType3ToolStripTextBox1, Me.LedVoucherType4ToolStripLabel1, Me.LedVoucherType4ToolStripTextBox1, Me.LedVoucherType5ToolStripLabel1, Me.LedVoucherType5ToolStripTextBox1, Me.LedStatusToolStripLabel1, Me.LedStatusToolStripTextBox1, Me.FillByAllSettledToolStripButton})
        Me.FillByAllSettledToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByAllSettledToolStrip.Name = "FillByAllSettledToolStrip"
        Me.FillByAllSettledToolStrip.Size = New System.Drawing.Size(1142, 25)
        Me.FillByAllSettledToolStrip.TabIndex = 578
        Me.FillByAllSettledToolStrip.Text = "FillByAllSettledToolStrip"
        Me.FillByAllSettledToolStrip.Visible = False
        '
        'LedLedgerNameToolStripLabel3
        '
        Me.LedLedgerNameToolStripLabel3.Name = "LedLedgerNameToolStripLabel3"
        Me.LedLedgerNameToolStripLabel3.Size = New System.Drawing.Size(97, 22)
        Me.LedLedgerNameToolStripLabel3.Text = "LedLedgerName:"
        '
        'LedLedgerNameToolStripTextBox3
        '
        Me.LedLedgerNameToolStripTextBox3.Name = "LedLedgerNameToolStripTextBox3"
        Me.LedLedgerNameToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        '
        'LedBranchToolStripLabel3
        '
        Me.LedBranchToolStripLabel3.Name = "LedBranchToolStripLabel3"
        Me.LedBranchToolStripLabel3.Size = New System.Drawing.Size(66, 22)
        Me.LedBranchToolStripLabel3.Text = "LedBranch:"
        '
        'LedBranchToolStripTextBox3
        '
        Me.LedBranchToolStripTextBox3.Name = "LedBranchToolStripTextBox3"
        Me.LedBranchToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        '
        'LedVoucherTypeToolStripLabel1
        '
        Me.LedVoucherTypeToolStripLabel1.Name = "LedVoucherTypeToolStripLabel1"
        Me.LedVoucherTypeToolStripLabel1.Size = New System.Drawing.Size(96, 22)
        Me.LedVoucherTypeToolStripLabel1.Text = "LedVoucherType:"
        '
        'LedVoucherTypeToolStripTextBox1
        '
        Me.LedVoucherTypeToolStripTextBox1.Name = "LedVoucherTypeToolStripTextBox1"
        Me.LedVoucherTypeToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedVoucherType2ToolStripLabel1
        '
        Me.LedVoucherType2ToolStripLabel1.Name = "LedVoucherType2ToolStripLabel1"
        Me.LedVoucherType2ToolStripLabel1.Size = New System.Drawing.Size(102, 22)
        Me.LedVoucherType2ToolStripLabel1.Text = "LedVoucherType2:"
        '
        'LedVoucherType2ToolStripTextBox1
        '
        Me.LedVoucherType2ToolStripTextBox1.Name = "LedVoucherType2ToolStripTextBox1"
        Me.LedVoucherType2ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedVoucherType3ToolStripLabel1
        '
        Me.LedVoucherType3ToolStripLabel1.Name = "LedVoucherType3ToolStripLabel1"
        Me.LedVoucherType3ToolStripLabel1.Size = New System.Drawing.Size(102, 22)
        Me.LedVoucherType3ToolStripLabel1.Text = "LedVoucherType3:"
        '
        'LedVoucherType3ToolStripTextBox1
        '
        Me.LedVoucherType3ToolStripTextBox1.Name = "LedVoucherType3ToolStripTextBox1"
        Me.LedVoucherType3ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedVoucherType4ToolStripLabel1
        '
        Me.LedVoucherType4ToolStripLabel1.Name = "LedVoucherType4ToolStripLabel1"
        Me.LedVoucherType4ToolStripLabel1.Size = New System.Drawing.Size(102, 22)
        Me.LedVoucherType4ToolStripLabel1.Text = "LedVoucherType4:"
        '
        'LedVoucherType4ToolStripTextBox1
        '
        Me.LedVoucherType4ToolStripTextBox1.Name = "LedVoucherType4ToolStripTextBox1"
        Me.LedVoucherType4ToolStripTextBox1.Size = New System.Drawing.Size(100, 23)
        '
        'LedVoucherType5ToolStripLabel1
        '
        Me.LedVoucherType5ToolStripLabel1.Name = "LedVoucherType5ToolStripLabel1"
        Me.LedVoucherType5ToolStripLabel1.Size = New System.Drawing.Size(102, 15)
        Me.LedVoucherType5ToolStripLabel1.Text = "LedVoucherType5:"
        '
        'LedVoucherType5ToolStripTextBox1
        '
        Me.LedVoucherType5ToolStripTextBox1.Name = "LedVoucherType5ToolStripTextBox1"
        Me.LedVoucherType5ToolStripTextBox1.Size = New System.Drawing.Size(100, 23)
        '
        'LedStatusToolStripLabel1
        '
        Me.LedStatusToolStripLabel1.Name = "LedStatusToolStripLabel1"
        Me.LedStatusToolStripLabel1.Size = New System.Drawing.Size(61, 15)
        Me.LedStatusToolStripLabel1.Text = "LedStatus:"
        '
        'LedStatusToolStripTextBox1
        '
        Me.LedStatusToolStripTextBox1.Name = "LedStatusToolStripTextBox1"
        Me.LedStatusToolStripTextBox1.Size = New System.Drawing.Size(100, 23)
        '
        'FillByAllSettledToolStripButton
        '
        Me.FillByAllSettledToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByAllSettledToolStripButton.Name = "FillByAllSettledToolStripButton"
        Me.FillByAllSettledToolStripButton.Size = New System.Drawing.Size(89, 19)
        Me.FillByAllSettledToolStripButton.Text = "FillByAllSettled"
        '
        'AllNonSettledToolStrip
        '
        Me.AllNonSettledToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel4, Me.LedLedgerNameToolStripTextBox4, Me.LedBranchToolStripLabel4, Me.LedBranchToolStripTextBox4, Me.LedVoucherTypeToolStripLabel2, Me.LedVoucherTypeToolStripTextBox2, Me.LedVoucherType2ToolStripLabel2, Me.LedVoucherType2ToolStripTextBox2, Me.LedVoucherType3ToolStripLabel2, Me.LedVoucherType3ToolStripTextBox2, Me.LedVoucherType4ToolStripLabel2, Me.LedVoucherType4ToolStripTextBox2, Me.LedVoucherType5ToolStripLabel2, Me.LedVoucherType5ToolStripTextBox2, Me.LedStatusToolStripLabel2, Me.LedStatusToolStripTextBox2, Me.AllNonSettledToolStripButton})
        Me.AllNonSettledToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.AllNonSettledToolStrip.Name = "AllNonSettledToolStrip"
        Me.AllNonSettledToolStrip.Size = New System.Drawing.Size(1142, 25)
        Me.AllNonSettledToolStrip.TabIndex = 579
        Me.AllNonSettledToolStrip.Text = "AllNonSettledToolStrip"
        Me.AllNonSettledToolStrip.Visible = False
        '
        'LedLedgerNameToolStripLabel4
        '
        Me.LedLedgerNameToolStripLabel4.Name = "LedLedgerNameToolStripLabel4"
        Me.LedLedgerNameToolStripLabel4.Size = New System.Drawing.Size(97, 22)
        Me.LedLedgerNameToolStripLabel4.Text = "LedLedgerName:"
        '
        'LedLedgerNameToolStripTextBox4
        '
        Me.LedLedgerNameToolStripTextBox4.Name = "LedLedgerNameToolStripTextBox4"
        Me.LedLedgerNameToolStripTextBox4.Size = New System.Drawing.Size(100, 25)
        '
        'LedBranchToolStripLabel4
        '
        Me.LedBranchToolStripLabel4.Name = "LedBranchToolStripLabel4"
        Me.LedBranchToolStripLabel4.Size = New System.Drawing.Size(66, 22)
        Me.LedBranchToolStripLabel4.Text = "LedBranch:"
        '
        'LedBranchToolStripTextBox4
        '
        Me.LedBranchToolStripTextBox4.Name = "LedBranchToolStripTextBox4"
        Me.LedBranchToolStripTextBox4.Size = New System.Drawing.Size(100, 25)
        '
        'LedVoucherTypeToolStripLabel2
        '
        Me.LedVoucherTypeToolStripLabel2.Name = "LedVoucherTypeToolStripLabel2"
        Me.LedVoucherTypeToolStripLabel2.Size = New System.Drawing.Size(96, 22)
        Me.LedVoucherTypeToolStripLabel2.Text = "LedVoucherType:"
        '
        'LedVoucherTypeToolStripTextBox2
        '
        Me.LedVoucherTypeToolStripTextBox2.Name = "LedVoucherTypeToolStripTextBox2"
        Me.LedVoucherTypeToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'LedVoucherType2ToolStripLabel2
        '
        Me.LedVoucherType2ToolStripLabel2.Name = "LedVoucherType2ToolStripLabel2"
        Me.LedVoucherType2ToolStripLabel2.Size = New System.Drawing.Size(102, 22)
        Me.LedVoucherType2ToolStripLabel2.Text = "LedVoucherType2:"
        '
        'LedVoucherType2ToolStripTextBox2
        '
        Me.LedVoucherType2ToolStripTextBox2.Name = "LedVoucherType2ToolStripTextBox2"
        Me.LedVoucherType2ToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'LedVoucherType3ToolStripLabel2
        '
        Me.LedVoucherType3ToolStripLabel2.Name = "LedVoucherType3ToolStripLabel2"
        Me.LedVoucherType3ToolStripLabel2.Size = New System.Drawing.Size(102, 22)
        Me.LedVoucherType3ToolStripLabel2.Text = "LedVoucherType3:"
        '
        'LedVoucherType3ToolStripTextBox2
        '
        Me.LedVoucherType3ToolStripTextBox2.Name = "LedVoucherType3ToolStripTextBox2"
        Me.LedVoucherType3ToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'LedVoucherType4ToolStripLabel2
        '
        Me.LedVoucherType4ToolStripLabel2.Name = "LedVoucherType4ToolStripLabel2"
        Me.LedVoucherType4ToolStripLabel2.Size = New System.Drawing.Size(102, 22)
        Me.LedVoucherType4ToolStripLabel2.Text = "LedVoucherType4:"
        '
        'LedVoucherType4ToolStripTextBox2
        '
        Me.LedVoucherType4ToolStripTextBox2.Name = "LedVoucherType4ToolStripTextBox2"
        Me.LedVoucherType4ToolStripTextBox2.Size = New System.Drawing.Size(100, 23)
        '
        'LedVoucherType5ToolStripLabel2
        '
        Me.LedVoucherType5ToolStripLabel2.Name = "LedVoucherType5ToolStripLabel2"
        Me.LedVoucherType5ToolStripLabel2.Size = New System.Drawing.Size(102, 15)
        Me.LedVoucherType5ToolStripLabel2.Text = "LedVoucherType5:"
        '
        'LedVoucherType5ToolStripTextBox2
        '
        Me.LedVoucherType5ToolStripTextBox2.Name = "LedVoucherType5ToolStripTextBox2"
        Me.LedVoucherType5ToolStripTextBox2.Size = New System.Drawing.Size(100, 23)
        '
        'LedStatusToolStripLabel2
        '
        Me.LedStatusToolStripLabel2.Name = "LedStatusToolStripLabel2"
        Me.LedStatusToolStripLabel2.Size = New System.Drawing.Size(61, 15)
        Me.LedStatusToolStripLabel2.Text = "LedStatus:"
        '
        'LedStatusToolStripTextBox2
        '
        Me.LedStatusToolStripTextBox2.Name = "LedStatusToolStripTextBox2"
        Me.LedStatusToolStripTextBox2.Size = New System.Drawing.Size(100, 23)
        '
        'AllNonSettledToolStripButton
        '
        Me.AllNonSettledToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AllNonSettledToolStripButton.Name = "AllNonSettledToolStripButton"
        Me.AllNonSettledToolStripButton.Size = New System.Drawing.Size(84, 19)
        Me.AllNonSettledToolStripButton.Text = "AllNonSettled"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(427, 620)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(158, 25)
        Me.Button2.TabIndex = 580
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'partytype
        '
        Me.partytype.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.partytype.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.partytype.FlatAppearance.BorderSize = 0
        Me.partytype.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.partytype.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.partytype.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.partytype.ForeColor = System.Drawing.Color.White
        Me.partytype.Location = New System.Drawing.Point(82, 611)
        Me.partytype.Name = "partytype"
        Me.partytype.Size = New System.Drawing.Size(158, 25)
        Me.partytype.TabIndex = 581
        Me.partytype.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.partytype.UseVisualStyleBackColor = False
        '
        'crledtext
        '
        Me.crledtext.Enabled = False
        Me.crledtext.Location = New System.Drawing.Point(37, 642)
        Me.crledtext.Name = "crledtext"
        Me.crledtext.Size = New System.Drawing.Size(138, 20)
        Me.crledtext.TabIndex = 582
        '
        'drledtxt
        '
        Me.drledtxt.Enabled = False
        Me.drledtxt.Location = New System.Drawing.Point(37, 668)
        Me.drledtxt.Name = "drledtxt"
        Me.drledtxt.Size = New System.Drawing.Size(138, 20)
        Me.drledtxt.TabIndex = 583
        '
        'drledtergrouptxt
        '
        Me.drledtergrouptxt.Enabled = False
        Me.drledtergrouptxt.Location = New System.Drawing.Point(181, 668)
        Me.drledtergrouptxt.Name = "drledtergrouptxt"
        Me.drledtergrouptxt.Size = New System.Drawing.Size(138, 20)
        Me.drledtergrouptxt.TabIndex = 585
        '
        'crledgrouptxt
        '
        Me.crledgrouptxt.Enabled = False
        Me.crledgrouptxt.Location = New System.Drawing.Point(181, 642)
        Me.crledgrouptxt.Name = "crledgrouptxt"
        Me.crledgrouptxt.Size = New System.Drawing.Size(138, 20)
        Me.crledgrouptxt.TabIndex = 584
        '
        'VcNameTxt
        '
        Me.VcNameTxt.Location = New System.Drawing.Point(14, 30)
        Me.VcNameTxt.Name = "VcNameTxt"
        Me.VcNameTxt.Size = New System.Drawing.Size(153, 20)
        Me.VcNameTxt.TabIndex = 587
        '
        'VcNoTxt
        '
        Me.VcNoTxt.Location = New System.Drawing.Point(14, 51)
        Me.VcNoTxt.Name = "VcNoTxt"
        Me.VcNoTxt.Size = New System.Drawing.Size(153, 20)
        Me.VcNoTxt.TabIndex = 586
        '
        'printpermission
        '
        Me.printpermission.Location = New System.Drawing.Point(12, 8)
        Me.printpermission.Name = "printpermission"
        Me.printpermission.Size = New System.Drawing.Size(155, 20)
        Me.printpermission.TabIndex = 588
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.printpermission)
        Me.Panel4.Controls.Add(Me.VcNameTxt)
        Me.Panel4.Controls.Add(Me.VcNoTxt)
        Me.Panel4.Location = New System.Drawing.Point(372, 548)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(10, 16)
        Me.Panel4.TabIndex = 589
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 547)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(129, 17)
        Me.RadioButton1.TabIndex = 590
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Non Settled Vouchers"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(159, 547)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(106, 17)
        Me.RadioButton2.TabIndex = 591
        Me.RadioButton2.Text = "Settled Vouchers"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(285, 547)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(84, 17)
        Me.RadioButton3.TabIndex = 592
        Me.RadioButton3.Text = "All Vouchers"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'NarrationTXT
        '
        Me.NarrationTXT.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.NarrationTXT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NarrationTXT.Location = New System.Drawing.Point(10, 489)
        Me.NarrationTXT.Multiline = True
        Me.NarrationTXT.Name = "NarrationTXT"
        Me.NarrationTXT.Size = New System.Drawing.Size(372, 49)
        Me.NarrationTXT.TabIndex = 593
        '
        'LedgerMainTBLTableAdapter
        '
        Me.LedgerMainTBLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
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
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Me.LedgerMainTBLTableAdapter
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
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'BVSettleTableAdapter
        '
        Me.BVSettleTableAdapter.ClearBeforeFill = True
        '
        'FillByAllToolStrip
        '
        Me.FillByAllToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerNameToolStripLabel2, Me.LedLedgerNameToolStripTextBox2, Me.LedBranchToolStripLabel2, Me.LedBranchToolStripTextBox2, Me.LedVoucherTypeToolStripLabel, Me.LedVoucherTypeToolStripTextBox, Me.LedVoucherType2ToolStripLabel, Me.LedVoucherType2ToolStripTextBox, Me.LedVoucherType3ToolStripLabel, Me.LedVoucherType3ToolStripTextBox, Me.LedVoucherType4ToolStripLabel, Me.LedVoucherType4ToolStripTextBox, Me.LedVoucherType5ToolStripLabel, Me.LedVoucherType5ToolStripTextBox, Me.LedVoucherType6ToolStripLabel, Me.LedVoucherType6ToolStripTextBox, Me.LedVoucherType7ToolStripLabel, Me.LedVoucherType7ToolStripTextBox, Me.FillByAllToolStripButton})
        Me.FillByAllToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByAllToolStrip.Name = "FillByAllToolStrip"
        Me.FillByAllToolStrip.Size = New System.Drawing.Size(1162, 25)
        Me.FillByAllToolStrip.TabIndex = 594
        Me.FillByAllToolStrip.Text = "FillByAllToolStrip"
        Me.FillByAllToolStrip.Visible = False
        '
        'LedLedgerNameToolStripLabel2
        '
        Me.LedLedgerNameToolStripLabel2.Name = "LedLedgerNameToolStripLabel2"
        Me.LedLedgerNameToolStripLabel2.Size = New System.Drawing.Size(97, 15)
        Me.LedLedgerNameToolStripLabel2.Text = "LedLedgerName:"
        '
        'LedLedgerNameToolStripTextBox2
        '
        Me.LedLedgerNameToolStripTextBox2.Name = "LedLedgerNameToolStripTextBox2"
        Me.LedLedgerNameToolStripTextBox2.Size = New System.Drawing.Size(100, 23)
        '
        'LedBranchToolStripLabel2
        '
        Me.LedBranchToolStripLabel2.Name = "LedBranchToolStripLabel2"
        Me.LedBranchToolStripLabel2.Size = New System.Drawing.Size(66, 15)
        Me.LedBranchToolStripLabel2.Text = "LedBranch:"
        '
        'LedBranchToolStripTextBox2
        '
        Me.LedBranchToolStripTextBox2.Name = "LedBranchToolStripTextBox2"
        Me.LedBranchToolStripTextBox2.Size = New System.Drawing.Size(100, 23)
        '
        'LedVoucherTypeToolStripLabel
        '
        Me.LedVoucherTypeToolStripLabel.Name = "LedVoucherTypeToolStripLabel"
        Me.LedVoucherTypeToolStripLabel.Size = New System.Drawing.Size(96, 15)
        Me.LedVoucherTypeToolStripLabel.Text = "LedVoucherType:"
        '
        'LedVoucherTypeToolStripTextBox
        '
        Me.LedVoucherTypeToolStripTextBox.Name = "LedVoucherTypeToolStripTextBox"
        Me.LedVoucherTypeToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        'LedVoucherType2ToolStripLabel
        '
        Me.LedVoucherType2ToolStripLabel.Name = "LedVoucherType2ToolStripLabel"
        Me.LedVoucherType2ToolStripLabel.Size = New System.Drawing.Size(102, 15)
        Me.LedVoucherType2ToolStripLabel.Text = "LedVoucherType2:"
        '
        'LedVoucherType2ToolStripTextBox
        '
        Me.LedVoucherType2ToolStripTextBox.Name = "LedVoucherType2ToolStripTextBox"
        Me.LedVoucherType2ToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        'LedVoucherType3ToolStripLabel
        '
        Me.LedVoucherType3ToolStripLabel.Name = "LedVoucherType3ToolStripLabel"
        Me.LedVoucherType3ToolStripLabel.Size = New System.Drawing.Size(102, 15)
        Me.LedVoucherType3ToolStripLabel.Text = "LedVoucherType3:"
        '
        'LedVoucherType3ToolStripTextBox
        '
        Me.LedVoucherType3ToolStripTextBox.Name = "LedVoucherType3ToolStripTextBox"
        Me.LedVoucherType3ToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        'LedVoucherType4ToolStripLabel
        '
        Me.LedVoucherType4ToolStripLabel.Name = "LedVoucherType4ToolStripLabel"
        Me.LedVoucherType4ToolStripLabel.Size = New System.Drawing.Size(102, 15)
        Me.LedVoucherType4ToolStripLabel.Text = "LedVoucherType4:"
        '
        'LedVoucherType4ToolStripTextBox
        '
        Me.LedVoucherType4ToolStripTextBox.Name = "LedVoucherType4ToolStripTextBox"
        Me.LedVoucherType4ToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        'LedVoucherType5ToolStripLabel
        '
        Me.LedVoucherType5ToolStripLabel.Name = "LedVoucherType5ToolStripLabel"
        Me.LedVoucherType5ToolStripLabel.Size = New System.Drawing.Size(102, 15)
        Me.LedVoucherType5ToolStripLabel.Text = "LedVoucherType5:"
        '
        'LedVoucherType5ToolStripTextBox
        '
        Me.LedVoucherType5ToolStripTextBox.Name = "LedVoucherType5ToolStripTextBox"
        Me.LedVoucherType5ToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        'LedVoucherType6ToolStripLabel
        '
        Me.LedVoucherType6ToolStripLabel.Name = "LedVoucherType6ToolStripLabel"
        Me.LedVoucherType6ToolStripLabel.Size = New System.Drawing.Size(102, 15)
        Me.LedVoucherType6ToolStripLabel.Text = "LedVoucherType6:"
        '
        'LedVoucherType6ToolStripTextBox
        '
        Me.LedVoucherType6ToolStripTextBox.Name = "LedVoucherType6ToolStripTextBox"
        Me.LedVoucherType6ToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        'LedVoucherType7ToolStripLabel
        '
        Me.LedVoucherType7ToolStripLabel.Name = "LedVoucherType7ToolStripLabel"
        Me.LedVoucherType7ToolStripLabel.Size = New System.Drawing.Size(102, 15)
        Me.LedVoucherType7ToolStripLabel.Text = "LedVoucherType7:"
        '
        'LedVoucherType7ToolStripTextBox
        '
        Me.LedVoucherType7ToolStripTextBox.Name = "LedVoucherType7ToolStripTextBox"
        Me.LedVoucherType7ToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        'FillByAllToolStripButton
        '
        Me.FillByAllToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByAllToolStripButton.Name = "FillByAllToolStripButton"
        Me.FillByAllToolStripButton.Size = New System.Drawing.Size(53, 19)
        Me.FillByAllToolStripButton.Text = "FillByAll"
        '
        'BillWiseSettle02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1138, 572)
        Me.Controls.Add(Me.FillByAllToolStrip)
        Me.Controls.Add(Me.NarrationTXT)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.drledtergrouptxt)
        Me.Controls.Add(Me.crledgrouptxt)
        Me.Controls.Add(Me.drledtxt)
        Me.Controls.Add(Me.crledtext)
        Me.Controls.Add(Me.partytype)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(LedStatusLabel)
        Me.Controls.Add(Me.LedStatusTextBox)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.enteredamt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.SettlecAmtt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BalAmtt)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.AddSettleBtn)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.LedgerMainTBLDataGridView)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.FillByAllSettledToolStrip)
        Me.Controls.Add(Me.AllNonSettledToolStrip)
        Me.Controls.Add(Me.LedgerMainTBLBindingNavigator)
        Me.Controls.Add(Me.FillByLedLedgerNameLedBranchToolStrip)
        Me.Controls.Add(Me.FillByLedLedgerNameLedBranchLedStatusToolStrip)
        Me.Controls.Add(Me.FillByToolStrip)
        Me.Controls.Add(Me.FillByMasterVoucherMasterVCNoBranchToolStrip)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BillWiseSettle02"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BillWiseSettle02"
        CType(Me.LedgerMainTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerMainTBLBindingNavigator.ResumeLayout(False)
        Me.LedgerMainTBLBindingNavigator.PerformLayout()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByLedLedgerNameLedBranchToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerNameLedBranchToolStrip.PerformLayout()
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerNameLedBranchLedStatusToolStrip.PerformLayout()
        CType(Me.BVSettleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BVSettleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByToolStrip.ResumeLayout(False)
        Me.FillByToolStrip.PerformLayout()
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.ResumeLayout(False)
        Me.FillByMasterVoucherMasterVCNoBranchToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.FillByAllSettledToolStrip.ResumeLayout(False)
        Me.FillByAllSettledToolStrip.PerformLayout()
        Me.AllNonSettledToolStrip.ResumeLayout(False)
        Me.AllNonSettledToolStrip.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.FillByAllToolStrip.ResumeLayout(False)
        Me.FillByAllToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
