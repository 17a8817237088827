<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LedgerVCTrackingFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LedgerVCTrackingFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.FillByMSParytMSBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSParytToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSParytToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSParytMSBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSVoucherTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSVoucherTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MSBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSParytToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MSParytToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MVoucherNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MVoucherNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MPartyToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MPartyToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MInvNoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MInvNoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LedgerName = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TransactionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MProcessStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionSingleTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSProcessStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSParyt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransacBtn = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.newpermission = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PermissionTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MobChk = New System.Windows.Forms.CheckBox()
        Me.FillByBranchMobToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MSBranchToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.MSBranchToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.MSPartyMobToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MSPartyMobToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByBranchMobToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TransactionSingleTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        CType(Me.TransactionSingleTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransactionSingleTBLBindingNavigator.SuspendLayout()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByMSParytMSBranchToolStrip.SuspendLayout()
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStrip.SuspendLayout()
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.SuspendLayout()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByBranchMobToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'TransactionSingleTBLBindingNavigator
        '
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
        Me.TransactionSingleTBLBindingNavigator.Size = New System.Drawing.Size(1223, 25)
        Me.TransactionSingleTBLBindingNavigator.TabIndex = 412
        Me.TransactionSingleTBLBindingNavigator.Text = "BindingNavigator1"
        Me.TransactionSingleTBLBindingNavigator.Visible = False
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
        'TransactionSingleTBLBindingSource
        '
        Me.TransactionSingleTBLBindingSource.DataMember = "TransactionSingleTBL"
        Me.TransactionSingleTBLBindingSource.DataSource = Me.DordaFenDBDataSet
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
        'TransactionSingleTBLBindingNavigatorSaveItem
        '
        Me.TransactionSingleTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("TransactionSingleTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Name = "TransactionSingleTBLBindingNavigatorSaveItem"
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TransactionSingleTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FillByMSParytMSBranchToolStrip
        '
        Me.FillByMSParytMSBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSParytToolStripLabel, Me.MSParytToolStripTextBox, Me.MSBranchToolStripLabel, Me.MSBranchToolStripTextBox, Me.FillByMSParytMSBranchToolStripButton})
        Me.FillByMSParytMSBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMSParytMSBranchToolStrip.Name = "FillByMSParytMSBranchToolStrip"
        Me.FillByMSParytMSBranchToolStrip.Size = New System.Drawing.Size(1223, 25)
        Me.FillByMSParytMSBranchToolStrip.TabIndex = 413
        Me.FillByMSParytMSBranchToolStrip.Text = "FillByMSParytMSBranchToolStrip"
        Me.FillByMSParytMSBranchToolStrip.Visible = False
        '
        'MSParytToolStripLabel
        '
        Me.MSParytToolStripLabel.Name = "MSParytToolStripLabel"
        Me.MSParytToolStripLabel.Size = New System.Drawing.Size(54, 22)
        Me.MSParytToolStripLabel.Text = "MSParyt:"
        '
        'MSParytToolStripTextBox
        '
        Me.MSParytToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSParytToolStripTextBox.Name = "MSParytToolStripTextBox"
        Me.MSParytToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSBranchToolStripLabel
        '
        Me.MSBranchToolStripLabel.Name = "MSBranchToolStripLabel"
        Me.MSBranchToolStripLabel.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel.Text = "MSBranch:"
        '
        'MSBranchToolStripTextBox
        '
        Me.MSBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox.Name = "MSBranchToolStripTextBox"
        Me.MSBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMSParytMSBranchToolStripButton
        '
        Me.FillByMSParytMSBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSParytMSBranchToolStripButton.Name = "FillByMSParytMSBranchToolStripButton"
        Me.FillByMSParytMSBranchToolStripButton.Size = New System.Drawing.Size(137, 22)
        Me.FillByMSParytMSBranchToolStripButton.Text = "FillByMSParytMSBranch"
        '
        'FillByMSVoucherTypeMSBranchMSParyt2ToolStrip
        '
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSVoucherTypeToolStripLabel, Me.MSVoucherTypeToolStripTextBox, Me.MSBranchToolStripLabel1, Me.MSBranchToolStripTextBox1, Me.MSParytToolStripLabel1, Me.MSParytToolStripTextBox1, Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStripButton})
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStrip.Name = "FillByMSVoucherTypeMSBranchMSParyt2ToolStrip"
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStrip.Size = New System.Drawing.Size(1282, 25)
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStrip.TabIndex = 414
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStrip.Text = "FillByMSVoucherTypeMSBranchMSParyt2ToolStrip"
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStrip.Visible = False
        '
        'MSVoucherTypeToolStripLabel
        '
        Me.MSVoucherTypeToolStripLabel.Name = "MSVoucherTypeToolStripLabel"
        Me.MSVoucherTypeToolStripLabel.Size = New System.Drawing.Size(94, 22)
        Me.MSVoucherTypeToolStripLabel.Text = "MSVoucherType:"
        '
        'MSVoucherTypeToolStripTextBox
        '
        Me.MSVoucherTypeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSVoucherTypeToolStripTextBox.Name = "MSVoucherTypeToolStripTextBox"
        Me.MSVoucherTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MSBranchToolStripLabel1
        '
        Me.MSBranchToolStripLabel1.Name = "MSBranchToolStripLabel1"
        Me.MSBranchToolStripLabel1.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel1.Text = "MSBranch:"
        '
        'MSBranchToolStripTextBox1
        '
        Me.MSBranchToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox1.Name = "MSBranchToolStripTextBox1"
        Me.MSBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'MSParytToolStripLabel1
        '
        Me.MSParytToolStripLabel1.Name = "MSParytToolStripLabel1"
        Me.MSParytToolStripLabel1.Size = New System.Drawing.Size(54, 22)
        Me.MSParytToolStripLabel1.Text = "MSParyt:"
        '
        'MSParytToolStripTextBox1
        '
        Me.MSParytToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSParytToolStripTextBox1.Name = "MSParytToolStripTextBox1"
        Me.MSParytToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMSVoucherTypeMSBranchMSParyt2ToolStripButton
        '
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStripButton.Name = "FillByMSVoucherTypeMSBranchMSParyt2ToolStripButton"
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStripButton.Size = New System.Drawing.Size(227, 22)
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStripButton.Text = "FillByMSVoucherTypeMSBranchMSParyt2"
        '
        'FillByMVoucherNameMPartyMInvNoMBranchToolStrip
        '
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MVoucherNameToolStripLabel, Me.MVoucherNameToolStripTextBox, Me.MPartyToolStripLabel, Me.MPartyToolStripTextBox, Me.MInvNoToolStripLabel, Me.MInvNoToolStripTextBox, Me.MBranchToolStripLabel, Me.MBranchToolStripTextBox, Me.FillByMVoucherNameMPartyMInvNoMBranchToolStripButton})
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Name = "FillByMVoucherNameMPartyMInvNoMBranchToolStrip"
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Size = New System.Drawing.Size(1173, 25)
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.TabIndex = 417
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Text = "FillByMVoucherNameMPartyMInvNoMBranchToolStrip"
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.Visible = False
        '
        'MVoucherNameToolStripLabel
        '
        Me.MVoucherNameToolStripLabel.Name = "MVoucherNameToolStripLabel"
        Me.MVoucherNameToolStripLabel.Size = New System.Drawing.Size(96, 22)
        Me.MVoucherNameToolStripLabel.Text = "MVoucherName:"
        '
        'MVoucherNameToolStripTextBox
        '
        Me.MVoucherNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MVoucherNameToolStripTextBox.Name = "MVoucherNameToolStripTextBox"
        Me.MVoucherNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MPartyToolStripLabel
        '
        Me.MPartyToolStripLabel.Name = "MPartyToolStripLabel"
        Me.MPartyToolStripLabel.Size = New System.Drawing.Size(48, 22)
        Me.MPartyToolStripLabel.Text = "MParty:"
        '
        'MPartyToolStripTextBox
        '
        Me.MPartyToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MPartyToolStripTextBox.Name = "MPartyToolStripTextBox"
        Me.MPartyToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MInvNoToolStripLabel
        '
        Me.MInvNoToolStripLabel.Name = "MInvNoToolStripLabel"
        Me.MInvNoToolStripLabel.Size = New System.Drawing.Size(53, 22)
        Me.MInvNoToolStripLabel.Text = "MInvNo:"
        '
        'MInvNoToolStripTextBox
        '
        Me.MInvNoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MInvNoToolStripTextBox.Name = "MInvNoToolStripTextBox"
        Me.MInvNoToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'MBranchToolStripLabel
        '
        Me.MBranchToolStripLabel.Name = "MBranchToolStripLabel"
        Me.MBranchToolStripLabel.Size = New System.Drawing.Size(58, 22)
        Me.MBranchToolStripLabel.Text = "MBranch:"
        '
        'MBranchToolStripTextBox
        '
        Me.MBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MBranchToolStripTextBox.Name = "MBranchToolStripTextBox"
        Me.MBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByMVoucherNameMPartyMInvNoMBranchToolStripButton
        '
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.Name = "FillByMVoucherNameMPartyMInvNoMBranchToolStripButton"
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.Size = New System.Drawing.Size(254, 22)
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStripButton.Text = "FillByMVoucherNameMPartyMInvNoMBranch"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1075, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 33)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(200, 673)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1170, 638)
        Me.ShapeContainer1.TabIndex = 419
        Me.ShapeContainer1.TabStop = False
        '
        'LedgerName
        '
        Me.LedgerName.Enabled = False
        Me.LedgerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.LedgerName.Location = New System.Drawing.Point(544, 52)
        Me.LedgerName.Name = "LedgerName"
        Me.LedgerName.Size = New System.Drawing.Size(619, 28)
        Me.LedgerName.TabIndex = 426
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(15, 52)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(89, 28)
        Me.Button3.TabIndex = 422
        Me.Button3.Text = "Voucher"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"All Vouchers", "Purchase", "Sales", "Purchase Return", "Sales Return", "Receipt Note", "Delivery Note", "Cash Memo", "Service Register", "POS", "Local Purchase", "Quotation", "Job Card", "Sales Order", "Purchase Order"})
        Me.ComboBox1.Location = New System.Drawing.Point(104, 52)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(434, 28)
        Me.ComboBox1.TabIndex = 421
        '
        'TransactionsTBLDataGridView
        '
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.TransactionsTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionsTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.MProcessStatus})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(548, 109)
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.ReadOnly = True
        Me.TransactionsTBLDataGridView.RowHeadersVisible = False
        Me.TransactionsTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(615, 509)
        Me.TransactionsTBLDataGridView.TabIndex = 415
        Me.TransactionsTBLDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn72.HeaderText = "ItemName"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn74.HeaderText = "ItemCode"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        Me.DataGridViewTextBoxColumn74.Width = 80
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "MQty"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "N2"
        Me.DataGridViewTextBoxColumn86.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn86.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        Me.DataGridViewTextBoxColumn86.Width = 80
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "MRate"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N3"
        Me.DataGridViewTextBoxColumn89.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn89.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.ReadOnly = True
        Me.DataGridViewTextBoxColumn89.Width = 80
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "MTaxTotal"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N3"
        Me.DataGridViewTextBoxColumn106.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn106.HeaderText = "TaxTotal"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.ReadOnly = True
        Me.DataGridViewTextBoxColumn106.Width = 80
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "MNetTotal"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N3"
        Me.DataGridViewTextBoxColumn107.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn107.HeaderText = "NetTotal"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.ReadOnly = True
        Me.DataGridViewTextBoxColumn107.Width = 80
        '
        'MProcessStatus
        '
        Me.MProcessStatus.DataPropertyName = "MProcessStatus"
        Me.MProcessStatus.HeaderText = "Status"
        Me.MProcessStatus.Name = "MProcessStatus"
        Me.MProcessStatus.ReadOnly = True
        Me.MProcessStatus.Width = 80
        '
        'TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'TransactionSingleTBLDataGridView
        '
        Me.TransactionSingleTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionSingleTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionSingleTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionSingleTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.TransactionSingleTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionSingleTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.TransactionSingleTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionSingleTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn23, Me.MSProcessStatus, Me.MSParyt})
        Me.TransactionSingleTBLDataGridView.DataSource = Me.TransactionSingleTBLBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionSingleTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.TransactionSingleTBLDataGridView.Location = New System.Drawing.Point(15, 109)
        Me.TransactionSingleTBLDataGridView.Name = "TransactionSingleTBLDataGridView"
        Me.TransactionSingleTBLDataGridView.ReadOnly = True
        Me.TransactionSingleTBLDataGridView.RowHeadersVisible = False
        Me.TransactionSingleTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionSingleTBLDataGridView.Size = New System.Drawing.Size(523, 509)
        Me.TransactionSingleTBLDataGridView.TabIndex = 416
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MSDate"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MSVoucherName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MSInvNo"
        Me.DataGridViewTextBoxColumn4.HeaderText = "VC No"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MSReference"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "MSNetTotal"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N3"
        DataGridViewCellStyle7.NullValue = "0"
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn23.HeaderText = "NetTotal"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 80
        '
        'MSProcessStatus
        '
        Me.MSProcessStatus.DataPropertyName = "MSProcessStatus"
        Me.MSProcessStatus.HeaderText = "Status"
        Me.MSProcessStatus.Name = "MSProcessStatus"
        Me.MSProcessStatus.ReadOnly = True
        Me.MSProcessStatus.Width = 80
        '
        'MSParyt
        '
        Me.MSParyt.DataPropertyName = "MSParyt"
        Me.MSParyt.HeaderText = "MSParyt"
        Me.MSParyt.Name = "MSParyt"
        Me.MSParyt.ReadOnly = True
        Me.MSParyt.Visible = False
        '
        'TransacBtn
        '
        Me.TransacBtn.BackColor = System.Drawing.Color.Teal
        Me.TransacBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TransacBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TransacBtn.FlatAppearance.BorderSize = 0
        Me.TransacBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.TransacBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.TransacBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TransacBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TransacBtn.ForeColor = System.Drawing.Color.White
        Me.TransacBtn.Image = CType(resources.GetObject("TransacBtn.Image"), System.Drawing.Image)
        Me.TransacBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TransacBtn.Location = New System.Drawing.Point(1188, 53)
        Me.TransacBtn.Name = "TransacBtn"
        Me.TransacBtn.Size = New System.Drawing.Size(85, 57)
        Me.TransacBtn.TabIndex = 430
        Me.TransacBtn.Text = "Transactions"
        Me.TransacBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TransacBtn.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(1170, 33)
        Me.MoveLbl.TabIndex = 445
        Me.MoveLbl.Text = "  Ledger Tracking"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.Location = New System.Drawing.Point(3, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1167, 65)
        Me.Label1.TabIndex = 446
        '
        'newpermission
        '
        Me.newpermission.Enabled = False
        Me.newpermission.Location = New System.Drawing.Point(1239, 138)
        Me.newpermission.Name = "newpermission"
        Me.newpermission.Size = New System.Drawing.Size(100, 20)
        Me.newpermission.TabIndex = 447
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'PermissionTimer
        '
        Me.PermissionTimer.Enabled = True
        Me.PermissionTimer.Interval = 500
        '
        'MobChk
        '
        Me.MobChk.AutoSize = True
        Me.MobChk.Location = New System.Drawing.Point(1105, 57)
        Me.MobChk.Name = "MobChk"
        Me.MobChk.Size = New System.Drawing.Size(47, 17)
        Me.MobChk.TabIndex = 448
        Me.MobChk.Text = "Mob"
        Me.MobChk.UseVisualStyleBackColor = True
        '
        'FillByBranchMobToolStrip
        '
        Me.FillByBranchMobToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSBranchToolStripLabel2, Me.MSBranchToolStripTextBox2, Me.MSPartyMobToolStripLabel, Me.MSPartyMobToolStripTextBox, Me.FillByBranchMobToolStripButton})
        Me.FillByBranchMobToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByBranchMobToolStrip.Name = "FillByBranchMobToolStrip"
        Me.FillByBranchMobToolStrip.Size = New System.Drawing.Size(1359, 25)
        Me.FillByBranchMobToolStrip.TabIndex = 449
        Me.FillByBranchMobToolStrip.Text = "FillByBranchMobToolStrip"
        Me.FillByBranchMobToolStrip.Visible = False
        '
        'MSBranchToolStripLabel2
        '
        Me.MSBranchToolStripLabel2.Name = "MSBranchToolStripLabel2"
        Me.MSBranchToolStripLabel2.Size = New System.Drawing.Size(64, 22)
        Me.MSBranchToolStripLabel2.Text = "MSBranch:"
        '
        'MSBranchToolStripTextBox2
        '
        Me.MSBranchToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSBranchToolStripTextBox2.Name = "MSBranchToolStripTextBox2"
        Me.MSBranchToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'MSPartyMobToolStripLabel
        '
        Me.MSPartyMobToolStripLabel.Name = "MSPartyMobToolStripLabel"
        Me.MSPartyMobToolStripLabel.Size = New System.Drawing.Size(79, 22)
        Me.MSPartyMobToolStripLabel.Text = "MSPartyMob:"
        '
        'MSPartyMobToolStripTextBox
        '
        Me.MSPartyMobToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MSPartyMobToolStripTextBox.Name = "MSPartyMobToolStripTextBox"
        Me.MSPartyMobToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByBranchMobToolStripButton
        '
        Me.FillByBranchMobToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByBranchMobToolStripButton.Name = "FillByBranchMobToolStripButton"
        Me.FillByBranchMobToolStripButton.Size = New System.Drawing.Size(101, 22)
        Me.FillByBranchMobToolStripButton.Text = "FillByBranchMob"
        '
        'TransactionSingleTBLTableAdapter
        '
        Me.TransactionSingleTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ShiftsTableAdapter = Nothing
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
        '
        'TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        '
        'LedgerVCTrackingFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1170, 638)
        Me.Controls.Add(Me.FillByBranchMobToolStrip)
        Me.Controls.Add(Me.MobChk)
        Me.Controls.Add(Me.newpermission)
        Me.Controls.Add(Me.TransacBtn)
        Me.Controls.Add(Me.LedgerName)
        Me.Controls.Add(Me.TransactionSingleTBLDataGridView)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip)
        Me.Controls.Add(Me.TransactionSingleTBLBindingNavigator)
        Me.Controls.Add(Me.FillByMSParytMSBranchToolStrip)
        Me.Controls.Add(Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStrip)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "LedgerVCTrackingFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LedgerVCTrackingFrm"
        CType(Me.TransactionSingleTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransactionSingleTBLBindingNavigator.ResumeLayout(False)
        Me.TransactionSingleTBLBindingNavigator.PerformLayout()
        CType(Me.TransactionSingleTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByMSParytMSBranchToolStrip.ResumeLayout(False)
        Me.FillByMSParytMSBranchToolStrip.PerformLayout()
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStrip.ResumeLayout(False)
        Me.FillByMSVoucherTypeMSBranchMSParyt2ToolStrip.PerformLayout()
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.ResumeLayout(False)
        Me.FillByMVoucherNameMPartyMInvNoMBranchToolStrip.PerformLayout()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionSingleTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByBranchMobToolStrip.ResumeLayout(False)
        Me.FillByBranchMobToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents TransactionSingleTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransactionSingleTBLTableAdapter As DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TransactionSingleTBLBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TransactionSingleTBLBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents FillByMSParytMSBranchToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents MSParytToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MSParytToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MSBranchToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MSBranchToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByMSParytMSBranchToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FillByMSVoucherTypeMSBranchMSParyt2ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents MSVoucherTypeToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MSVoucherTypeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MSBranchToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MSBranchToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MSParytToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MSParytToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByMSVoucherTypeMSBranchMSParyt2ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TransactionsTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransactionsTBLTableAdapter As DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter
    Friend WithEvents FillByMVoucherNameMPartyMInvNoMBranchToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents MVoucherNameToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MVoucherNameToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MPartyToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MPartyToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MInvNoToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MInvNoToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MBranchToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MBranchToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByMVoucherNameMPartyMInvNoMBranchToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents TransactionsTBLDataGridView As DataGridView
    Friend WithEvents TransactionSingleTBLDataGridView As DataGridView
    Friend WithEvents Button3 As Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents LedgerName As TextBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents DataGridViewTextBoxColumn72 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As DataGridViewTextBoxColumn
    Friend WithEvents MProcessStatus As DataGridViewTextBoxColumn
    Friend WithEvents MoveLbl As Label
    Friend WithEvents TransacBtn As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents newpermission As TextBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents PermissionTimer As Timer
    Friend WithEvents MobChk As CheckBox
    Friend WithEvents FillByBranchMobToolStrip As ToolStrip
    Friend WithEvents MSBranchToolStripLabel2 As ToolStripLabel
    Friend WithEvents MSBranchToolStripTextBox2 As ToolStripTextBox
    Friend WithEvents MSPartyMobToolStripLabel As ToolStripLabel
    Friend WithEvents MSPartyMobToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByBranchMobToolStripButton As ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents MSProcessStatus As DataGridViewTextBoxColumn
    Friend WithEvents MSParyt As DataGridViewTextBoxColumn
End Class
