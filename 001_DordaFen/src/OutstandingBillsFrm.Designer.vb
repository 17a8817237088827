<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OutstandingBillsFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OutstandingBillsFrm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LedgerMainTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.LedgerMainTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LedgerMainTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.SettledVoucher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SettledVoucherNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedDueDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillByLedBranchLedStatusDateRangeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedBranchLedStatusDateRangeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ShowBtn = New System.Windows.Forms.Button()
        Me.todaypic = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.AllBtn = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FillByLedBranchLedStatusLedDueDateToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedStatusToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.LedStatusToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.LedDueDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedDueDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedDueDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedDueDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedBranchLedStatusLedDueDateToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DueBills = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.LedgerMainTBLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn145 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        CType(Me.LedgerMainTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LedgerMainTBLBindingNavigator.SuspendLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByLedBranchLedStatusDateRangeToolStrip.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByLedBranchLedStatusLedDueDateToolStrip.SuspendLayout()
        CType(Me.LedgerMainTBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.LedgerMainTBLBindingNavigator.Size = New System.Drawing.Size(1268, 25)
        Me.LedgerMainTBLBindingNavigator.TabIndex = 0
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
        Me.LedgerMainTBLDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.LedgerMainTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerMainTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.LedgerMainTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LedgerMainTBLDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168, Me.SettledVoucher, Me.SettledVoucherNo, Me.LedDueDate})
        Me.LedgerMainTBLDataGridView.DataSource = Me.LedgerMainTBLBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerMainTBLDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.LedgerMainTBLDataGridView.EnableHeadersVisualStyles = False
        Me.LedgerMainTBLDataGridView.Location = New System.Drawing.Point(15, 109)
        Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
        Me.LedgerMainTBLDataGridView.ReadOnly = True
        Me.LedgerMainTBLDataGridView.RowHeadersVisible = False
        Me.LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerMainTBLDataGridView.Size = New System.Drawing.Size(640, 472)
        Me.LedgerMainTBLDataGridView.TabIndex = 1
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
        'LedDueDate
        '
        Me.LedDueDate.DataPropertyName = "LedDueDate"
        Me.LedDueDate.HeaderText = "DueDate"
        Me.LedDueDate.Name = "LedDueDate"
        Me.LedDueDate.ReadOnly = True
        '
        'FillByLedBranchLedStatusDateRangeToolStrip
        '
        Me.FillByLedBranchLedStatusDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedBranchToolStripLabel, Me.LedBranchToolStripTextBox, Me.LedStatusToolStripLabel, Me.LedStatusToolStripTextBox, Me.LedDateToolStripLabel, Me.LedDateToolStripTextBox, Me.LedDate2ToolStripLabel, Me.LedDate2ToolStripTextBox, Me.FillByLedBranchLedStatusDateRangeToolStripButton})
        Me.FillByLedBranchLedStatusDateRangeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedBranchLedStatusDateRangeToolStrip.Name = "FillByLedBranchLedStatusDateRangeToolStrip"
        Me.FillByLedBranchLedStatusDateRangeToolStrip.Size = New System.Drawing.Size(1359, 25)
        Me.FillByLedBranchLedStatusDateRangeToolStrip.TabIndex = 2
        Me.FillByLedBranchLedStatusDateRangeToolStrip.Text = "FillByLedBranchLedStatusDateRangeToolStrip"
        Me.FillByLedBranchLedStatusDateRangeToolStrip.Visible = False
        '
        'LedBranchToolStripLabel
        '
        Me.LedBranchToolStripLabel.Name = "LedBranchToolStripLabel"
        Me.LedBranchToolStripLabel.Size = New System.Drawing.Size(66, 22)
        Me.LedBranchToolStripLabel.Text = "LedBranch:"
        '
        'LedBranchToolStripTextBox
        '
        Me.LedBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedBranchToolStripTextBox.Name = "LedBranchToolStripTextBox"
        Me.LedBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedStatusToolStripLabel
        '
        Me.LedStatusToolStripLabel.Name = "LedStatusToolStripLabel"
        Me.LedStatusToolStripLabel.Size = New System.Drawing.Size(61, 22)
        Me.LedStatusToolStripLabel.Text = "LedStatus:"
        '
        'LedStatusToolStripTextBox
        '
        Me.LedStatusToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedStatusToolStripTextBox.Name = "LedStatusToolStripTextBox"
        Me.LedStatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedDateToolStripLabel
        '
        Me.LedDateToolStripLabel.Name = "LedDateToolStripLabel"
        Me.LedDateToolStripLabel.Size = New System.Drawing.Size(53, 22)
        Me.LedDateToolStripLabel.Text = "LedDate:"
        '
        'LedDateToolStripTextBox
        '
        Me.LedDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedDateToolStripTextBox.Name = "LedDateToolStripTextBox"
        Me.LedDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedDate2ToolStripLabel
        '
        Me.LedDate2ToolStripLabel.Name = "LedDate2ToolStripLabel"
        Me.LedDate2ToolStripLabel.Size = New System.Drawing.Size(59, 22)
        Me.LedDate2ToolStripLabel.Text = "LedDate2:"
        '
        'LedDate2ToolStripTextBox
        '
        Me.LedDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedDate2ToolStripTextBox.Name = "LedDate2ToolStripTextBox"
        Me.LedDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedBranchLedStatusDateRangeToolStripButton
        '
        Me.FillByLedBranchLedStatusDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedBranchLedStatusDateRangeToolStripButton.Name = "FillByLedBranchLedStatusDateRangeToolStripButton"
        Me.FillByLedBranchLedStatusDateRangeToolStripButton.Size = New System.Drawing.Size(203, 22)
        Me.FillByLedBranchLedStatusDateRangeToolStripButton.Text = "FillByLedBranchLedStatusDateRange"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(466, 639)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(120, 20)
        Me.DateTimePicker1.TabIndex = 3
        Me.DateTimePicker1.Value = New Date(1800, 3, 8, 23, 36, 0, 0)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(466, 660)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(120, 20)
        Me.DateTimePicker2.TabIndex = 4
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30})
        Me.DataGridView1.DataSource = Me.LedgerMainTBLBindingSource1
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(699, 109)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(645, 471)
        Me.DataGridView1.TabIndex = 5
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "SettledVoucher"
        Me.DataGridViewTextBoxColumn28.HeaderText = "SettledVoucher"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Visible = False
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "SettledVoucherNo"
        Me.DataGridViewTextBoxColumn29.HeaderText = "SettledVoucherNo"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "LedDueDate"
        Me.DataGridViewTextBoxColumn30.HeaderText = "DueDate"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Crimson
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.Location = New System.Drawing.Point(1044, 9)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(111, 56)
        Me.Button7.TabIndex = 592
        Me.Button7.Text = "CLOSE"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Sienna
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(750, 9)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(146, 56)
        Me.Button5.TabIndex = 630
        Me.Button5.Text = "0 To 30 Days"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(603, 9)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(146, 56)
        Me.Button4.TabIndex = 629
        Me.Button4.Text = "31 To 60 Days"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkBlue
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(456, 9)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(146, 56)
        Me.Button3.TabIndex = 628
        Me.Button3.Text = "61 To 90 Days"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Purple
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(309, 9)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(146, 56)
        Me.Button2.TabIndex = 627
        Me.Button2.Text = "91 Days Above"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ShowBtn
        '
        Me.ShowBtn.BackColor = System.Drawing.Color.Teal
        Me.ShowBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ShowBtn.FlatAppearance.BorderSize = 0
        Me.ShowBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.ShowBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ShowBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ShowBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowBtn.ForeColor = System.Drawing.Color.White
        Me.ShowBtn.Location = New System.Drawing.Point(622, 639)
        Me.ShowBtn.Name = "ShowBtn"
        Me.ShowBtn.Size = New System.Drawing.Size(71, 56)
        Me.ShowBtn.TabIndex = 631
        Me.ShowBtn.Text = "Show"
        Me.ShowBtn.UseVisualStyleBackColor = False
        '
        'todaypic
        '
        Me.todaypic.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.todaypic.Location = New System.Drawing.Point(824, 636)
        Me.todaypic.Name = "todaypic"
        Me.todaypic.Size = New System.Drawing.Size(120, 20)
        Me.todaypic.TabIndex = 633
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Teal
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(696, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(651, 523)
        Me.Label3.TabIndex = 635
        Me.Label3.Text = "Suppliers Outstanding Bills"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Teal
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(463, 584)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(62, 23)
        Me.Label20.TabIndex = 652
        Me.Label20.Text = "Total"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Teal
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(530, 584)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(125, 23)
        Me.Label21.TabIndex = 653
        Me.Label21.Text = "0"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Teal
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(1218, 584)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(125, 23)
        Me.Label22.TabIndex = 655
        Me.Label22.Text = "0"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Teal
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(1151, 584)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(62, 23)
        Me.Label23.TabIndex = 654
        Me.Label23.Text = "Total"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'AllBtn
        '
        Me.AllBtn.BackColor = System.Drawing.Color.Maroon
        Me.AllBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AllBtn.FlatAppearance.BorderSize = 0
        Me.AllBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.AllBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AllBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AllBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AllBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllBtn.ForeColor = System.Drawing.Color.White
        Me.AllBtn.Location = New System.Drawing.Point(162, 9)
        Me.AllBtn.Name = "AllBtn"
        Me.AllBtn.Size = New System.Drawing.Size(146, 56)
        Me.AllBtn.TabIndex = 656
        Me.AllBtn.Text = "All"
        Me.AllBtn.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Teal
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(646, 523)
        Me.Label2.TabIndex = 634
        Me.Label2.Text = "Customers Outstanding Bills"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FillByLedBranchLedStatusLedDueDateToolStrip
        '
        Me.FillByLedBranchLedStatusLedDueDateToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedBranchToolStripLabel1, Me.LedBranchToolStripTextBox1, Me.LedStatusToolStripLabel1, Me.LedStatusToolStripTextBox1, Me.LedDueDateToolStripLabel, Me.LedDueDateToolStripTextBox, Me.LedDueDate2ToolStripLabel, Me.LedDueDate2ToolStripTextBox, Me.FillByLedBranchLedStatusLedDueDateToolStripButton})
        Me.FillByLedBranchLedStatusLedDueDateToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedBranchLedStatusLedDueDateToolStrip.Name = "FillByLedBranchLedStatusLedDueDateToolStrip"
        Me.FillByLedBranchLedStatusLedDueDateToolStrip.Size = New System.Drawing.Size(1367, 25)
        Me.FillByLedBranchLedStatusLedDueDateToolStrip.TabIndex = 657
        Me.FillByLedBranchLedStatusLedDueDateToolStrip.Text = "FillByLedBranchLedStatusLedDueDateToolStrip"
        Me.FillByLedBranchLedStatusLedDueDateToolStrip.Visible = False
        '
        'LedBranchToolStripLabel1
        '
        Me.LedBranchToolStripLabel1.Name = "LedBranchToolStripLabel1"
        Me.LedBranchToolStripLabel1.Size = New System.Drawing.Size(66, 22)
        Me.LedBranchToolStripLabel1.Text = "LedBranch:"
        '
        'LedBranchToolStripTextBox1
        '
        Me.LedBranchToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedBranchToolStripTextBox1.Name = "LedBranchToolStripTextBox1"
        Me.LedBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedStatusToolStripLabel1
        '
        Me.LedStatusToolStripLabel1.Name = "LedStatusToolStripLabel1"
        Me.LedStatusToolStripLabel1.Size = New System.Drawing.Size(61, 22)
        Me.LedStatusToolStripLabel1.Text = "LedStatus:"
        '
        'LedStatusToolStripTextBox1
        '
        Me.LedStatusToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedStatusToolStripTextBox1.Name = "LedStatusToolStripTextBox1"
        Me.LedStatusToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'LedDueDateToolStripLabel
        '
        Me.LedDueDateToolStripLabel.Name = "LedDueDateToolStripLabel"
        Me.LedDueDateToolStripLabel.Size = New System.Drawing.Size(74, 22)
        Me.LedDueDateToolStripLabel.Text = "LedDueDate:"
        '
        'LedDueDateToolStripTextBox
        '
        Me.LedDueDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedDueDateToolStripTextBox.Name = "LedDueDateToolStripTextBox"
        Me.LedDueDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'LedDueDate2ToolStripLabel
        '
        Me.LedDueDate2ToolStripLabel.Name = "LedDueDate2ToolStripLabel"
        Me.LedDueDate2ToolStripLabel.Size = New System.Drawing.Size(80, 22)
        Me.LedDueDate2ToolStripLabel.Text = "LedDueDate2:"
        '
        'LedDueDate2ToolStripTextBox
        '
        Me.LedDueDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedDueDate2ToolStripTextBox.Name = "LedDueDate2ToolStripTextBox"
        Me.LedDueDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedBranchLedStatusLedDueDateToolStripButton
        '
        Me.FillByLedBranchLedStatusLedDueDateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedBranchLedStatusLedDueDateToolStripButton.Name = "FillByLedBranchLedStatusLedDueDateToolStripButton"
        Me.FillByLedBranchLedStatusLedDueDateToolStripButton.Size = New System.Drawing.Size(210, 22)
        Me.FillByLedBranchLedStatusLedDueDateToolStripButton.Text = "FillByLedBranchLedStatusLedDueDate"
        '
        'DueBills
        '
        Me.DueBills.BackColor = System.Drawing.Color.Indigo
        Me.DueBills.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DueBills.FlatAppearance.BorderSize = 0
        Me.DueBills.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.DueBills.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DueBills.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DueBills.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DueBills.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DueBills.ForeColor = System.Drawing.Color.White
        Me.DueBills.Location = New System.Drawing.Point(897, 9)
        Me.DueBills.Name = "DueBills"
        Me.DueBills.Size = New System.Drawing.Size(146, 56)
        Me.DueBills.TabIndex = 658
        Me.DueBills.Text = "Overdue Bills"
        Me.DueBills.UseVisualStyleBackColor = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "LedID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "LedID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 5
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedVoucherType"
        Me.DataGridViewTextBoxColumn2.HeaderText = "LedVoucherType"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LedBranch"
        Me.DataGridViewTextBoxColumn3.HeaderText = "LedBranch"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LedVoucherName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "LedVoucherNumber"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Vc No"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LedLedgerName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LedDr"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N3"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn8.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 70
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "LedCr"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle5.Format = "N3"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn9.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 70
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LedBalance"
        Me.DataGridViewTextBoxColumn10.HeaderText = "LedBalance"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "LedNarration"
        Me.DataGridViewTextBoxColumn11.HeaderText = "LedNarration"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "LedInwords"
        Me.DataGridViewTextBoxColumn12.HeaderText = "LedInwords"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LedGroup"
        Me.DataGridViewTextBoxColumn13.HeaderText = "LedGroup"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "LedUnder"
        Me.DataGridViewTextBoxColumn14.HeaderText = "LedUnder"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LedSettledAmt"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N3"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn15.HeaderText = "Settled"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        Me.DataGridViewTextBoxColumn15.Width = 80
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "LedBalanceAmt"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N3"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn16.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 80
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "LedStatus"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        Me.DataGridViewTextBoxColumn17.Width = 80
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "LedUser"
        Me.DataGridViewTextBoxColumn18.HeaderText = "LedUser"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "LedBank"
        Me.DataGridViewTextBoxColumn19.HeaderText = "LedBank"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "LedChqNo"
        Me.DataGridViewTextBoxColumn20.HeaderText = "LedChqNo"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "LedChqDate"
        Me.DataGridViewTextBoxColumn21.HeaderText = "LedChqDate"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "LedReconDate"
        Me.DataGridViewTextBoxColumn22.HeaderText = "LedReconDate"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "LedReconStatus"
        Me.DataGridViewTextBoxColumn23.HeaderText = "LedReconStatus"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "LedReconDescription"
        Me.DataGridViewTextBoxColumn24.HeaderText = "LedReconDescription"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "LedSNo"
        Me.DataGridViewTextBoxColumn25.HeaderText = "LedSNo"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "LedIdendify"
        Me.DataGridViewTextBoxColumn26.HeaderText = "LedIdendify"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Ledger2"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Ledger2"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'LedgerMainTBLBindingSource1
        '
        Me.LedgerMainTBLBindingSource1.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "LedVoucherName"
        Me.DataGridViewTextBoxColumn143.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.ReadOnly = True
        Me.DataGridViewTextBoxColumn143.Width = 80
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
        Me.DataGridViewTextBoxColumn148.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "LedLedgerName"
        Me.DataGridViewTextBoxColumn148.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        Me.DataGridViewTextBoxColumn148.ReadOnly = True
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "LedDr"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N3"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn149.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn149.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        Me.DataGridViewTextBoxColumn149.ReadOnly = True
        Me.DataGridViewTextBoxColumn149.Visible = False
        Me.DataGridViewTextBoxColumn149.Width = 70
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "LedCr"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle12.Format = "N3"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn150.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn150.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        Me.DataGridViewTextBoxColumn150.ReadOnly = True
        Me.DataGridViewTextBoxColumn150.Visible = False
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
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N3"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn156.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn156.HeaderText = "Settled"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        Me.DataGridViewTextBoxColumn156.ReadOnly = True
        Me.DataGridViewTextBoxColumn156.Visible = False
        Me.DataGridViewTextBoxColumn156.Width = 80
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "LedBalanceAmt"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N3"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn157.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn157.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        Me.DataGridViewTextBoxColumn157.ReadOnly = True
        Me.DataGridViewTextBoxColumn157.Width = 80
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "LedStatus"
        Me.DataGridViewTextBoxColumn158.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        Me.DataGridViewTextBoxColumn158.ReadOnly = True
        Me.DataGridViewTextBoxColumn158.Visible = False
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
        Me.DataGridViewTextBoxColumn161.HeaderText = "LedChqNo"
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        Me.DataGridViewTextBoxColumn161.ReadOnly = True
        Me.DataGridViewTextBoxColumn161.Visible = False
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
        'LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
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
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Me.LedgerMainTBLTableAdapter
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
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
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        '
        'OutstandingBillsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1359, 624)
        Me.Controls.Add(Me.DueBills)
        Me.Controls.Add(Me.FillByLedBranchLedStatusLedDueDateToolStrip)
        Me.Controls.Add(Me.AllBtn)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.LedgerMainTBLDataGridView)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.todaypic)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.ShowBtn)
        Me.Controls.Add(Me.FillByLedBranchLedStatusDateRangeToolStrip)
        Me.Controls.Add(Me.LedgerMainTBLBindingNavigator)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "OutstandingBillsFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OutstandingBillsFrm"
        CType(Me.LedgerMainTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LedgerMainTBLBindingNavigator.ResumeLayout(False)
        Me.LedgerMainTBLBindingNavigator.PerformLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByLedBranchLedStatusDateRangeToolStrip.ResumeLayout(False)
        Me.FillByLedBranchLedStatusDateRangeToolStrip.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByLedBranchLedStatusLedDueDateToolStrip.ResumeLayout(False)
        Me.FillByLedBranchLedStatusLedDueDateToolStrip.PerformLayout()
        CType(Me.LedgerMainTBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents LedgerMainTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerMainTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerMainTBLBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents LedgerMainTBLBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LedgerMainTBLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FillByLedBranchLedStatusDateRangeToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LedBranchToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedBranchToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedStatusToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedStatusToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedDateToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedDateToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents LedDate2ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedDate2ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByLedBranchLedStatusDateRangeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents LedgerMainTBLBindingSource1 As BindingSource
    Friend WithEvents Button7 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents ShowBtn As Button
    Friend WithEvents todaypic As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents AllBtn As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents DataGridViewTextBoxColumn142 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn145 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn143 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn151 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn152 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn153 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn154 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn155 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn158 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn159 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn161 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn162 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn163 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn164 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn165 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn166 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn167 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn168 As DataGridViewTextBoxColumn
    Friend WithEvents SettledVoucher As DataGridViewTextBoxColumn
    Friend WithEvents SettledVoucherNo As DataGridViewTextBoxColumn
    Friend WithEvents LedDueDate As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents FillByLedBranchLedStatusLedDueDateToolStrip As ToolStrip
    Friend WithEvents LedBranchToolStripLabel1 As ToolStripLabel
    Friend WithEvents LedBranchToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents LedStatusToolStripLabel1 As ToolStripLabel
    Friend WithEvents LedStatusToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents LedDueDateToolStripLabel As ToolStripLabel
    Friend WithEvents LedDueDateToolStripTextBox As ToolStripTextBox
    Friend WithEvents LedDueDate2ToolStripLabel As ToolStripLabel
    Friend WithEvents LedDueDate2ToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByLedBranchLedStatusLedDueDateToolStripButton As ToolStripButton
    Friend WithEvents DueBills As Button
End Class
