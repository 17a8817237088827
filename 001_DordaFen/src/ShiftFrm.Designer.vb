<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShiftFrm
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
        Dim ShiftIDLabel As System.Windows.Forms.Label
        Dim UserNameLabel As System.Windows.Forms.Label
        Dim OpeningDateLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ShiftFrm))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ShiftsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ShiftsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ShiftsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ShiftsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpenShiftBtn = New System.Windows.Forms.Button()
        Me.CloseShiftBtn = New System.Windows.Forms.Button()
        Me.ContinueShiftBtn = New System.Windows.Forms.Button()
        Me.FillByUnameStatusToolStrip = New System.Windows.Forms.ToolStrip()
        Me.UserNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.UserNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.StatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.StatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByUnameStatusToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ShiftIDLabel1 = New System.Windows.Forms.Label()
        Me.UserNameLabel1 = New System.Windows.Forms.Label()
        Me.OpeningDateLabel1 = New System.Windows.Forms.Label()
        Me.StatusLabel1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SelectShiftBtn = New System.Windows.Forms.Button()
        Me.OpeningPnl = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumberPadPanel = New System.Windows.Forms.Panel()
        Me.ShiftTenderTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TCounted = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShiftTenderTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContinueBtn = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.NumberTxt = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FillBy_MOPActivedToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedAccountSpecificToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedAccountSpecificToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.DisplayMOPToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.DisplayMOPToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillBy_MOPActivedToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByTShiftIDToolStrip = New System.Windows.Forms.ToolStrip()
        Me.TShiftIDToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.TShiftIDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByTShiftIDToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ShiftsTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ShiftsTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ChartOfAccountsTableAdapter1 = New DordaFen.DordaFenDBDataSetTableAdapters.ChartOfAccountsTableAdapter()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.ShiftTenderTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ShiftTenderTblTableAdapter()
        ShiftIDLabel = New System.Windows.Forms.Label()
        UserNameLabel = New System.Windows.Forms.Label()
        OpeningDateLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        CType(Me.ShiftsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ShiftsBindingNavigator.SuspendLayout()
        CType(Me.ShiftsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByUnameStatusToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.OpeningPnl.SuspendLayout()
        CType(Me.ShiftTenderTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftTenderTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillBy_MOPActivedToolStrip.SuspendLayout()
        Me.FillByTShiftIDToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ShiftIDLabel
        '
        ShiftIDLabel.AutoSize = True
        ShiftIDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ShiftIDLabel.Location = New System.Drawing.Point(164, 174)
        ShiftIDLabel.Name = "ShiftIDLabel"
        ShiftIDLabel.Size = New System.Drawing.Size(71, 20)
        ShiftIDLabel.TabIndex = 7
        ShiftIDLabel.Text = "Shift ID"
        '
        'UserNameLabel
        '
        UserNameLabel.AutoSize = True
        UserNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UserNameLabel.Location = New System.Drawing.Point(164, 210)
        UserNameLabel.Name = "UserNameLabel"
        UserNameLabel.Size = New System.Drawing.Size(47, 20)
        UserNameLabel.TabIndex = 8
        UserNameLabel.Text = "User"
        '
        'OpeningDateLabel
        '
        OpeningDateLabel.AutoSize = True
        OpeningDateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        OpeningDateLabel.Location = New System.Drawing.Point(164, 247)
        OpeningDateLabel.Name = "OpeningDateLabel"
        OpeningDateLabel.Size = New System.Drawing.Size(120, 20)
        OpeningDateLabel.TabIndex = 10
        OpeningDateLabel.Text = "Opening Date"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StatusLabel.Location = New System.Drawing.Point(164, 283)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(62, 20)
        StatusLabel.TabIndex = 12
        StatusLabel.Text = "Status"
        '
        'ShiftsBindingNavigator
        '
        Me.ShiftsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ShiftsBindingNavigator.BindingSource = Me.ShiftsBindingSource
        Me.ShiftsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ShiftsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ShiftsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ShiftsBindingNavigatorSaveItem})
        Me.ShiftsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ShiftsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ShiftsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ShiftsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ShiftsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ShiftsBindingNavigator.Name = "ShiftsBindingNavigator"
        Me.ShiftsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ShiftsBindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.ShiftsBindingNavigator.TabIndex = 0
        Me.ShiftsBindingNavigator.Text = "BindingNavigator1"
        Me.ShiftsBindingNavigator.Visible = False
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
        'ShiftsBindingSource
        '
        Me.ShiftsBindingSource.DataMember = "Shifts"
        Me.ShiftsBindingSource.DataSource = Me.DordaFenDBDataSet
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
        'ShiftsBindingNavigatorSaveItem
        '
        Me.ShiftsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ShiftsBindingNavigatorSaveItem.Image = CType(resources.GetObject("ShiftsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ShiftsBindingNavigatorSaveItem.Name = "ShiftsBindingNavigatorSaveItem"
        Me.ShiftsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ShiftsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ShiftsDataGridView
        '
        Me.ShiftsDataGridView.AllowUserToAddRows = False
        Me.ShiftsDataGridView.AllowUserToDeleteRows = False
        Me.ShiftsDataGridView.AutoGenerateColumns = False
        Me.ShiftsDataGridView.BackgroundColor = System.Drawing.Color.PaleTurquoise
        Me.ShiftsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ShiftsDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ShiftsDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.ShiftsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShiftsDataGridView.ColumnHeadersVisible = False
        Me.ShiftsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.ShiftsDataGridView.DataSource = Me.ShiftsBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.GrayText
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ShiftsDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.ShiftsDataGridView.Location = New System.Drawing.Point(11, 7)
        Me.ShiftsDataGridView.Name = "ShiftsDataGridView"
        Me.ShiftsDataGridView.ReadOnly = True
        Me.ShiftsDataGridView.RowHeadersVisible = False
        Me.ShiftsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ShiftsDataGridView.Size = New System.Drawing.Size(737, 352)
        Me.ShiftsDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ShiftID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Shift ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "UserName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "User"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "OpeningDate"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Opening"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 130
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ClosingDate"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Closing"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 130
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'OpenShiftBtn
        '
        Me.OpenShiftBtn.BackColor = System.Drawing.Color.Teal
        Me.OpenShiftBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.OpenShiftBtn.FlatAppearance.BorderSize = 0
        Me.OpenShiftBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.OpenShiftBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.OpenShiftBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenShiftBtn.ForeColor = System.Drawing.Color.White
        Me.OpenShiftBtn.Location = New System.Drawing.Point(13, 410)
        Me.OpenShiftBtn.Name = "OpenShiftBtn"
        Me.OpenShiftBtn.Size = New System.Drawing.Size(177, 45)
        Me.OpenShiftBtn.TabIndex = 4
        Me.OpenShiftBtn.Text = "Open Shift"
        Me.OpenShiftBtn.UseVisualStyleBackColor = False
        '
        'CloseShiftBtn
        '
        Me.CloseShiftBtn.BackColor = System.Drawing.Color.Teal
        Me.CloseShiftBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CloseShiftBtn.FlatAppearance.BorderSize = 0
        Me.CloseShiftBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.CloseShiftBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CloseShiftBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseShiftBtn.ForeColor = System.Drawing.Color.White
        Me.CloseShiftBtn.Location = New System.Drawing.Point(685, 55)
        Me.CloseShiftBtn.Name = "CloseShiftBtn"
        Me.CloseShiftBtn.Size = New System.Drawing.Size(68, 27)
        Me.CloseShiftBtn.TabIndex = 5
        Me.CloseShiftBtn.Text = "Close Shift"
        Me.CloseShiftBtn.UseVisualStyleBackColor = False
        '
        'ContinueShiftBtn
        '
        Me.ContinueShiftBtn.BackColor = System.Drawing.Color.Teal
        Me.ContinueShiftBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ContinueShiftBtn.FlatAppearance.BorderSize = 0
        Me.ContinueShiftBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ContinueShiftBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ContinueShiftBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ContinueShiftBtn.ForeColor = System.Drawing.Color.White
        Me.ContinueShiftBtn.Location = New System.Drawing.Point(558, 410)
        Me.ContinueShiftBtn.Name = "ContinueShiftBtn"
        Me.ContinueShiftBtn.Size = New System.Drawing.Size(177, 45)
        Me.ContinueShiftBtn.TabIndex = 6
        Me.ContinueShiftBtn.Text = "Continue Shift"
        Me.ContinueShiftBtn.UseVisualStyleBackColor = False
        '
        'FillByUnameStatusToolStrip
        '
        Me.FillByUnameStatusToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserNameToolStripLabel, Me.UserNameToolStripTextBox, Me.StatusToolStripLabel, Me.StatusToolStripTextBox, Me.FillByUnameStatusToolStripButton})
        Me.FillByUnameStatusToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByUnameStatusToolStrip.Name = "FillByUnameStatusToolStrip"
        Me.FillByUnameStatusToolStrip.Size = New System.Drawing.Size(800, 25)
        Me.FillByUnameStatusToolStrip.TabIndex = 7
        Me.FillByUnameStatusToolStrip.Text = "FillByUnameStatusToolStrip"
        Me.FillByUnameStatusToolStrip.Visible = False
        '
        'UserNameToolStripLabel
        '
        Me.UserNameToolStripLabel.Name = "UserNameToolStripLabel"
        Me.UserNameToolStripLabel.Size = New System.Drawing.Size(65, 22)
        Me.UserNameToolStripLabel.Text = "UserName:"
        '
        'UserNameToolStripTextBox
        '
        Me.UserNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.UserNameToolStripTextBox.Name = "UserNameToolStripTextBox"
        Me.UserNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'StatusToolStripLabel
        '
        Me.StatusToolStripLabel.Name = "StatusToolStripLabel"
        Me.StatusToolStripLabel.Size = New System.Drawing.Size(42, 22)
        Me.StatusToolStripLabel.Text = "Status:"
        '
        'StatusToolStripTextBox
        '
        Me.StatusToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatusToolStripTextBox.Name = "StatusToolStripTextBox"
        Me.StatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByUnameStatusToolStripButton
        '
        Me.FillByUnameStatusToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByUnameStatusToolStripButton.Name = "FillByUnameStatusToolStripButton"
        Me.FillByUnameStatusToolStripButton.Size = New System.Drawing.Size(109, 22)
        Me.FillByUnameStatusToolStripButton.Text = "FillByUnameStatus"
        '
        'ShiftIDLabel1
        '
        Me.ShiftIDLabel1.AutoSize = True
        Me.ShiftIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShiftsBindingSource, "ShiftID", True))
        Me.ShiftIDLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftIDLabel1.Location = New System.Drawing.Point(310, 174)
        Me.ShiftIDLabel1.Name = "ShiftIDLabel1"
        Me.ShiftIDLabel1.Size = New System.Drawing.Size(19, 20)
        Me.ShiftIDLabel1.TabIndex = 8
        Me.ShiftIDLabel1.Text = "0"
        '
        'UserNameLabel1
        '
        Me.UserNameLabel1.AutoSize = True
        Me.UserNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShiftsBindingSource, "UserName", True))
        Me.UserNameLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameLabel1.Location = New System.Drawing.Point(310, 210)
        Me.UserNameLabel1.Name = "UserNameLabel1"
        Me.UserNameLabel1.Size = New System.Drawing.Size(19, 20)
        Me.UserNameLabel1.TabIndex = 9
        Me.UserNameLabel1.Text = "0"
        '
        'OpeningDateLabel1
        '
        Me.OpeningDateLabel1.AutoSize = True
        Me.OpeningDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShiftsBindingSource, "OpeningDate", True))
        Me.OpeningDateLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpeningDateLabel1.Location = New System.Drawing.Point(310, 247)
        Me.OpeningDateLabel1.Name = "OpeningDateLabel1"
        Me.OpeningDateLabel1.Size = New System.Drawing.Size(19, 20)
        Me.OpeningDateLabel1.TabIndex = 11
        Me.OpeningDateLabel1.Text = "0"
        '
        'StatusLabel1
        '
        Me.StatusLabel1.AutoSize = True
        Me.StatusLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShiftsBindingSource, "Status", True))
        Me.StatusLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel1.Location = New System.Drawing.Point(310, 283)
        Me.StatusLabel1.Name = "StatusLabel1"
        Me.StatusLabel1.Size = New System.Drawing.Size(19, 20)
        Me.StatusLabel1.TabIndex = 13
        Me.StatusLabel1.Text = "0"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.OpeningPnl)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.MoveLbl)
        Me.Panel1.Controls.Add(StatusLabel)
        Me.Panel1.Controls.Add(Me.StatusLabel1)
        Me.Panel1.Controls.Add(OpeningDateLabel)
        Me.Panel1.Controls.Add(Me.OpeningDateLabel1)
        Me.Panel1.Controls.Add(UserNameLabel)
        Me.Panel1.Controls.Add(Me.UserNameLabel1)
        Me.Panel1.Controls.Add(ShiftIDLabel)
        Me.Panel1.Controls.Add(Me.ShiftIDLabel1)
        Me.Panel1.Controls.Add(Me.ContinueShiftBtn)
        Me.Panel1.Controls.Add(Me.OpenShiftBtn)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Location = New System.Drawing.Point(29, 118)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(755, 467)
        Me.Panel1.TabIndex = 14
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.SelectShiftBtn)
        Me.Panel2.Controls.Add(Me.ShiftsDataGridView)
        Me.Panel2.Location = New System.Drawing.Point(4, 66)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(10, 16)
        Me.Panel2.TabIndex = 15
        '
        'SelectShiftBtn
        '
        Me.SelectShiftBtn.BackColor = System.Drawing.Color.Teal
        Me.SelectShiftBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SelectShiftBtn.FlatAppearance.BorderSize = 0
        Me.SelectShiftBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SelectShiftBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SelectShiftBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectShiftBtn.ForeColor = System.Drawing.Color.White
        Me.SelectShiftBtn.Location = New System.Drawing.Point(586, 365)
        Me.SelectShiftBtn.Name = "SelectShiftBtn"
        Me.SelectShiftBtn.Size = New System.Drawing.Size(162, 27)
        Me.SelectShiftBtn.TabIndex = 6
        Me.SelectShiftBtn.Text = "Select Shift"
        Me.SelectShiftBtn.UseVisualStyleBackColor = False
        '
        'OpeningPnl
        '
        Me.OpeningPnl.Controls.Add(Me.Label3)
        Me.OpeningPnl.Controls.Add(Me.Label2)
        Me.OpeningPnl.Controls.Add(Me.Label1)
        Me.OpeningPnl.Controls.Add(Me.NumberPadPanel)
        Me.OpeningPnl.Controls.Add(Me.ShiftTenderTblDataGridView)
        Me.OpeningPnl.Controls.Add(Me.ContinueBtn)
        Me.OpeningPnl.Location = New System.Drawing.Point(4, 89)
        Me.OpeningPnl.Name = "OpeningPnl"
        Me.OpeningPnl.Size = New System.Drawing.Size(10, 22)
        Me.OpeningPnl.TabIndex = 422
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(404, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 22427
        Me.Label3.Text = "Closing"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(297, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 22426
        Me.Label2.Text = "Opening"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(146, 20)
        Me.Label1.TabIndex = 22425
        Me.Label1.Text = "Opening Balance"
        '
        'NumberPadPanel
        '
        Me.NumberPadPanel.Location = New System.Drawing.Point(458, 12)
        Me.NumberPadPanel.Name = "NumberPadPanel"
        Me.NumberPadPanel.Size = New System.Drawing.Size(278, 328)
        Me.NumberPadPanel.TabIndex = 22423
        '
        'ShiftTenderTblDataGridView
        '
        Me.ShiftTenderTblDataGridView.AllowUserToAddRows = False
        Me.ShiftTenderTblDataGridView.AllowUserToDeleteRows = False
        Me.ShiftTenderTblDataGridView.AutoGenerateColumns = False
        Me.ShiftTenderTblDataGridView.BackgroundColor = System.Drawing.Color.PaleTurquoise
        Me.ShiftTenderTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ShiftTenderTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ShiftTenderTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShiftTenderTblDataGridView.ColumnHeadersVisible = False
        Me.ShiftTenderTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.TCounted})
        Me.ShiftTenderTblDataGridView.DataSource = Me.ShiftTenderTblBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ShiftTenderTblDataGridView.DefaultCellStyle = DataGridViewCellStyle10
        Me.ShiftTenderTblDataGridView.Location = New System.Drawing.Point(15, 50)
        Me.ShiftTenderTblDataGridView.Name = "ShiftTenderTblDataGridView"
        Me.ShiftTenderTblDataGridView.ReadOnly = True
        Me.ShiftTenderTblDataGridView.RowHeadersVisible = False
        Me.ShiftTenderTblDataGridView.RowTemplate.Height = 30
        Me.ShiftTenderTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ShiftTenderTblDataGridView.Size = New System.Drawing.Size(437, 342)
        Me.ShiftTenderTblDataGridView.TabIndex = 16
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "TShiftID"
        Me.DataGridViewTextBoxColumn8.HeaderText = "TShiftID"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "TShiftUser"
        Me.DataGridViewTextBoxColumn9.HeaderText = "TShiftUser"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "TMopAccounts"
        Me.DataGridViewTextBoxColumn10.HeaderText = "TMopAccounts"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "TOpening"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn11.HeaderText = "TOpening"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 120
        '
        'TCounted
        '
        Me.TCounted.DataPropertyName = "TCounted"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.TCounted.DefaultCellStyle = DataGridViewCellStyle12
        Me.TCounted.HeaderText = "TCounted"
        Me.TCounted.Name = "TCounted"
        Me.TCounted.ReadOnly = True
        '
        'ShiftTenderTblBindingSource
        '
        Me.ShiftTenderTblBindingSource.DataMember = "ShiftTenderTbl"
        Me.ShiftTenderTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ContinueBtn
        '
        Me.ContinueBtn.BackColor = System.Drawing.Color.Teal
        Me.ContinueBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ContinueBtn.FlatAppearance.BorderSize = 0
        Me.ContinueBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ContinueBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ContinueBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ContinueBtn.ForeColor = System.Drawing.Color.White
        Me.ContinueBtn.Location = New System.Drawing.Point(458, 346)
        Me.ContinueBtn.Name = "ContinueBtn"
        Me.ContinueBtn.Size = New System.Drawing.Size(278, 45)
        Me.ContinueBtn.TabIndex = 17
        Me.ContinueBtn.Text = "Continue"
        Me.ContinueBtn.UseVisualStyleBackColor = False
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
        Me.Button4.Location = New System.Drawing.Point(664, 30)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 33)
        Me.Button4.TabIndex = 420
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 30)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(755, 33)
        Me.MoveLbl.TabIndex = 419
        Me.MoveLbl.Text = "  Shift"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.LinkLabel1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(755, 30)
        Me.Panel4.TabIndex = 421
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.White
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel1.Location = New System.Drawing.Point(1, 4)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(147, 20)
        Me.LinkLabel1.TabIndex = 16
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Show Closed Shifts"
        Me.LinkLabel1.Visible = False
        '
        'NumberTxt
        '
        Me.NumberTxt.Location = New System.Drawing.Point(17, 15)
        Me.NumberTxt.Name = "NumberTxt"
        Me.NumberTxt.Size = New System.Drawing.Size(190, 20)
        Me.NumberTxt.TabIndex = 22424
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.NumberTxt)
        Me.Panel3.Controls.Add(Me.CloseShiftBtn)
        Me.Panel3.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.Panel3.Location = New System.Drawing.Point(12, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(43, 13)
        Me.Panel3.TabIndex = 15
        '
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn42})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(107, 55)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(528, 186)
        Me.LedgerHeadTblDataGridView.TabIndex = 15
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "LedAccountSpecific"
        Me.DataGridViewTextBoxColumn19.HeaderText = "LedAccountSpecific"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "DisplayMOP"
        Me.DataGridViewTextBoxColumn42.HeaderText = "DisplayMOP"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'FillBy_MOPActivedToolStrip
        '
        Me.FillBy_MOPActivedToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedAccountSpecificToolStripLabel, Me.LedAccountSpecificToolStripTextBox, Me.DisplayMOPToolStripLabel, Me.DisplayMOPToolStripTextBox, Me.FillBy_MOPActivedToolStripButton})
        Me.FillBy_MOPActivedToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillBy_MOPActivedToolStrip.Name = "FillBy_MOPActivedToolStrip"
        Me.FillBy_MOPActivedToolStrip.Size = New System.Drawing.Size(1249, 25)
        Me.FillBy_MOPActivedToolStrip.TabIndex = 16
        Me.FillBy_MOPActivedToolStrip.Text = "FillBy_MOPActivedToolStrip"
        Me.FillBy_MOPActivedToolStrip.Visible = False
        '
        'LedAccountSpecificToolStripLabel
        '
        Me.LedAccountSpecificToolStripLabel.Name = "LedAccountSpecificToolStripLabel"
        Me.LedAccountSpecificToolStripLabel.Size = New System.Drawing.Size(115, 22)
        Me.LedAccountSpecificToolStripLabel.Text = "LedAccountSpecific:"
        '
        'LedAccountSpecificToolStripTextBox
        '
        Me.LedAccountSpecificToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedAccountSpecificToolStripTextBox.Name = "LedAccountSpecificToolStripTextBox"
        Me.LedAccountSpecificToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'DisplayMOPToolStripLabel
        '
        Me.DisplayMOPToolStripLabel.Name = "DisplayMOPToolStripLabel"
        Me.DisplayMOPToolStripLabel.Size = New System.Drawing.Size(75, 22)
        Me.DisplayMOPToolStripLabel.Text = "DisplayMOP:"
        '
        'DisplayMOPToolStripTextBox
        '
        Me.DisplayMOPToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DisplayMOPToolStripTextBox.Name = "DisplayMOPToolStripTextBox"
        Me.DisplayMOPToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillBy_MOPActivedToolStripButton
        '
        Me.FillBy_MOPActivedToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillBy_MOPActivedToolStripButton.Name = "FillBy_MOPActivedToolStripButton"
        Me.FillBy_MOPActivedToolStripButton.Size = New System.Drawing.Size(110, 22)
        Me.FillBy_MOPActivedToolStripButton.Text = "FillBy_MOPActived"
        '
        'FillByTShiftIDToolStrip
        '
        Me.FillByTShiftIDToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TShiftIDToolStripLabel, Me.TShiftIDToolStripTextBox, Me.FillByTShiftIDToolStripButton})
        Me.FillByTShiftIDToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByTShiftIDToolStrip.Name = "FillByTShiftIDToolStrip"
        Me.FillByTShiftIDToolStrip.Size = New System.Drawing.Size(1249, 25)
        Me.FillByTShiftIDToolStrip.TabIndex = 18
        Me.FillByTShiftIDToolStrip.Text = "FillByTShiftIDToolStrip"
        Me.FillByTShiftIDToolStrip.Visible = False
        '
        'TShiftIDToolStripLabel
        '
        Me.TShiftIDToolStripLabel.Name = "TShiftIDToolStripLabel"
        Me.TShiftIDToolStripLabel.Size = New System.Drawing.Size(52, 22)
        Me.TShiftIDToolStripLabel.Text = "TShiftID:"
        '
        'TShiftIDToolStripTextBox
        '
        Me.TShiftIDToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TShiftIDToolStripTextBox.Name = "TShiftIDToolStripTextBox"
        Me.TShiftIDToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByTShiftIDToolStripButton
        '
        Me.FillByTShiftIDToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByTShiftIDToolStripButton.Name = "FillByTShiftIDToolStripButton"
        Me.FillByTShiftIDToolStripButton.Size = New System.Drawing.Size(81, 22)
        Me.FillByTShiftIDToolStripButton.Text = "FillByTShiftID"
        '
        'ShiftsTableAdapter
        '
        Me.ShiftsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ShiftsTableAdapter = Me.ShiftsTableAdapter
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
        Me.TableAdapterManager.WIPCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'ChartOfAccountsTableAdapter1
        '
        Me.ChartOfAccountsTableAdapter1.ClearBeforeFill = True
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'ShiftTenderTblTableAdapter
        '
        Me.ShiftTenderTblTableAdapter.ClearBeforeFill = True
        '
        'ShiftFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1249, 660)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.FillByTShiftIDToolStrip)
        Me.Controls.Add(Me.FillBy_MOPActivedToolStrip)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.FillByUnameStatusToolStrip)
        Me.Controls.Add(Me.ShiftsBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ShiftFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ShiftFrm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ShiftsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShiftsBindingNavigator.ResumeLayout(False)
        Me.ShiftsBindingNavigator.PerformLayout()
        CType(Me.ShiftsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByUnameStatusToolStrip.ResumeLayout(False)
        Me.FillByUnameStatusToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.OpeningPnl.ResumeLayout(False)
        Me.OpeningPnl.PerformLayout()
        CType(Me.ShiftTenderTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftTenderTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillBy_MOPActivedToolStrip.ResumeLayout(False)
        Me.FillBy_MOPActivedToolStrip.PerformLayout()
        Me.FillByTShiftIDToolStrip.ResumeLayout(False)
        Me.FillByTShiftIDToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents ShiftsBindingSource As BindingSource
    Friend WithEvents ShiftsTableAdapter As DordaFenDBDataSetTableAdapters.ShiftsTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ShiftsBindingNavigator As BindingNavigator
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
    Friend WithEvents ShiftsBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents ShiftsDataGridView As DataGridView
    Friend WithEvents OpenShiftBtn As Button
    Friend WithEvents CloseShiftBtn As Button
    Friend WithEvents ContinueShiftBtn As Button
    Friend WithEvents FillByUnameStatusToolStrip As ToolStrip
    Friend WithEvents UserNameToolStripLabel As ToolStripLabel
    Friend WithEvents UserNameToolStripTextBox As ToolStripTextBox
    Friend WithEvents StatusToolStripLabel As ToolStripLabel
    Friend WithEvents StatusToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByUnameStatusToolStripButton As ToolStripButton
    Friend WithEvents ShiftIDLabel1 As Label
    Friend WithEvents UserNameLabel1 As Label
    Friend WithEvents OpeningDateLabel1 As Label
    Friend WithEvents StatusLabel1 As Label
    Friend WithEvents ChartOfAccountsTableAdapter1 As DordaFenDBDataSetTableAdapters.ChartOfAccountsTableAdapter
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents SelectShiftBtn As Button
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents LedgerHeadTblDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As DataGridViewTextBoxColumn
    Friend WithEvents FillBy_MOPActivedToolStrip As ToolStrip
    Friend WithEvents LedAccountSpecificToolStripLabel As ToolStripLabel
    Friend WithEvents LedAccountSpecificToolStripTextBox As ToolStripTextBox
    Friend WithEvents DisplayMOPToolStripLabel As ToolStripLabel
    Friend WithEvents DisplayMOPToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillBy_MOPActivedToolStripButton As ToolStripButton
    Friend WithEvents ShiftTenderTblBindingSource As BindingSource
    Friend WithEvents ShiftTenderTblTableAdapter As DordaFenDBDataSetTableAdapters.ShiftTenderTblTableAdapter
    Friend WithEvents ShiftTenderTblDataGridView As DataGridView
    Friend WithEvents ContinueBtn As Button
    Friend WithEvents FillByTShiftIDToolStrip As ToolStrip
    Friend WithEvents TShiftIDToolStripLabel As ToolStripLabel
    Friend WithEvents TShiftIDToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByTShiftIDToolStripButton As ToolStripButton
    Friend WithEvents OpeningPnl As Panel
    Friend WithEvents NumberPadPanel As Panel
    Friend WithEvents NumberTxt As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents TCounted As DataGridViewTextBoxColumn
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
End Class
