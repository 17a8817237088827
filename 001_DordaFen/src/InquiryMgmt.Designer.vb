<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InquiryMgmt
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
        Dim InqAgentLabel As System.Windows.Forms.Label
        Dim InqSalesManLabel As System.Windows.Forms.Label
        Dim InqMobileLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InquiryMgmt))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.InquiryStatusTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.InquiryStatusTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.InquiryStatusTblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.InquiryStatusTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.InquiryListTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.inqAgent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.inqSalesMan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.inqStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.inqMobile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.inqNotes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.inqListID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InquiryListTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InqAgentLabel1 = New System.Windows.Forms.Label()
        Me.InqSalesManLabel1 = New System.Windows.Forms.Label()
        Me.InqMobileLabel1 = New System.Windows.Forms.Label()
        Me.refreshBtn = New System.Windows.Forms.Button()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.refreshtimer = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FillByinqStatusinqBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.InqStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.InqStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.InqBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.InqBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByinqStatusinqBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.InquiryStatusTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.InquiryStatusTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.CompanyTBLTableAdapter1 = New DordaFen.DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter()
        Me.InquiryListTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.InquiryListTblTableAdapter()
        Me.InqNotesTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.WhatsAppBtn = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        InqAgentLabel = New System.Windows.Forms.Label()
        InqSalesManLabel = New System.Windows.Forms.Label()
        InqMobileLabel = New System.Windows.Forms.Label()
        CType(Me.InquiryStatusTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InquiryStatusTblBindingNavigator.SuspendLayout()
        CType(Me.InquiryStatusTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InquiryStatusTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.InquiryListTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InquiryListTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByinqStatusinqBranchToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'InqAgentLabel
        '
        InqAgentLabel.BackColor = System.Drawing.Color.Gainsboro
        InqAgentLabel.Location = New System.Drawing.Point(283, 490)
        InqAgentLabel.Name = "InqAgentLabel"
        InqAgentLabel.Size = New System.Drawing.Size(84, 24)
        InqAgentLabel.TabIndex = 0
        InqAgentLabel.Text = "  Agent"
        InqAgentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InqSalesManLabel
        '
        InqSalesManLabel.BackColor = System.Drawing.Color.Gainsboro
        InqSalesManLabel.Location = New System.Drawing.Point(283, 515)
        InqSalesManLabel.Name = "InqSalesManLabel"
        InqSalesManLabel.Size = New System.Drawing.Size(84, 24)
        InqSalesManLabel.TabIndex = 2
        InqSalesManLabel.Text = "  Sales Man"
        InqSalesManLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InqMobileLabel
        '
        InqMobileLabel.BackColor = System.Drawing.Color.Gainsboro
        InqMobileLabel.Location = New System.Drawing.Point(283, 540)
        InqMobileLabel.Name = "InqMobileLabel"
        InqMobileLabel.Size = New System.Drawing.Size(84, 24)
        InqMobileLabel.TabIndex = 0
        InqMobileLabel.Text = "  Mobile"
        InqMobileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(1083, -1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(81, 34)
        Me.Button4.TabIndex = 886
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(1164, 33)
        Me.MoveLbl.TabIndex = 887
        Me.MoveLbl.Text = "  Inquiry and Follow up"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1080, 603)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1164, 574)
        Me.ShapeContainer1.TabIndex = 888
        Me.ShapeContainer1.TabStop = False
        '
        'InquiryStatusTblBindingNavigator
        '
        Me.InquiryStatusTblBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.InquiryStatusTblBindingNavigator.BindingSource = Me.InquiryStatusTblBindingSource
        Me.InquiryStatusTblBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.InquiryStatusTblBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.InquiryStatusTblBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.InquiryStatusTblBindingNavigatorSaveItem})
        Me.InquiryStatusTblBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.InquiryStatusTblBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.InquiryStatusTblBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.InquiryStatusTblBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.InquiryStatusTblBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.InquiryStatusTblBindingNavigator.Name = "InquiryStatusTblBindingNavigator"
        Me.InquiryStatusTblBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.InquiryStatusTblBindingNavigator.Size = New System.Drawing.Size(1184, 25)
        Me.InquiryStatusTblBindingNavigator.TabIndex = 889
        Me.InquiryStatusTblBindingNavigator.Text = "BindingNavigator1"
        Me.InquiryStatusTblBindingNavigator.Visible = False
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
        'InquiryStatusTblBindingSource
        '
        Me.InquiryStatusTblBindingSource.DataMember = "InquiryStatusTbl"
        Me.InquiryStatusTblBindingSource.DataSource = Me.DordaFenDBDataSet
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
        'InquiryStatusTblBindingNavigatorSaveItem
        '
        Me.InquiryStatusTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.InquiryStatusTblBindingNavigatorSaveItem.Image = CType(resources.GetObject("InquiryStatusTblBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.InquiryStatusTblBindingNavigatorSaveItem.Name = "InquiryStatusTblBindingNavigatorSaveItem"
        Me.InquiryStatusTblBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.InquiryStatusTblBindingNavigatorSaveItem.Text = "Save Data"
        '
        'InquiryStatusTblDataGridView
        '
        Me.InquiryStatusTblDataGridView.AllowUserToAddRows = False
        Me.InquiryStatusTblDataGridView.AllowUserToDeleteRows = False
        Me.InquiryStatusTblDataGridView.AutoGenerateColumns = False
        Me.InquiryStatusTblDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.InquiryStatusTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InquiryStatusTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.InquiryStatusTblDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.InquiryStatusTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InquiryStatusTblDataGridView.ColumnHeadersVisible = False
        Me.InquiryStatusTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.InquiryStatusTblDataGridView.DataSource = Me.InquiryStatusTblBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.InquiryStatusTblDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.InquiryStatusTblDataGridView.Location = New System.Drawing.Point(13, 10)
        Me.InquiryStatusTblDataGridView.Name = "InquiryStatusTblDataGridView"
        Me.InquiryStatusTblDataGridView.ReadOnly = True
        Me.InquiryStatusTblDataGridView.RowHeadersVisible = False
        Me.InquiryStatusTblDataGridView.RowTemplate.Height = 35
        Me.InquiryStatusTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InquiryStatusTblDataGridView.Size = New System.Drawing.Size(239, 458)
        Me.InquiryStatusTblDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "inqTittle"
        Me.DataGridViewTextBoxColumn2.HeaderText = "inqTittle"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "inqCount"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn3.HeaderText = "inqCount"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.InquiryStatusTblDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(12, 46)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(265, 518)
        Me.Panel1.TabIndex = 890
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(210, 496)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox1.TabIndex = 903
        Me.CheckBox1.Text = "More"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(81, 474)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(36, 36)
        Me.Button5.TabIndex = 902
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Visible = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(44, 474)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(36, 36)
        Me.Button3.TabIndex = 901
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'InquiryListTblDataGridView
        '
        Me.InquiryListTblDataGridView.AllowUserToAddRows = False
        Me.InquiryListTblDataGridView.AllowUserToDeleteRows = False
        Me.InquiryListTblDataGridView.AutoGenerateColumns = False
        Me.InquiryListTblDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.InquiryListTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InquiryListTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.InquiryListTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InquiryListTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn4, Me.inqAgent, Me.inqSalesMan, Me.inqStatus, Me.inqMobile, Me.inqNotes, Me.inqListID})
        Me.InquiryListTblDataGridView.DataSource = Me.InquiryListTblBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.InquiryListTblDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.InquiryListTblDataGridView.Location = New System.Drawing.Point(283, 46)
        Me.InquiryListTblDataGridView.Name = "InquiryListTblDataGridView"
        Me.InquiryListTblDataGridView.ReadOnly = True
        Me.InquiryListTblDataGridView.RowHeadersVisible = False
        Me.InquiryListTblDataGridView.RowTemplate.Height = 30
        Me.InquiryListTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InquiryListTblDataGridView.Size = New System.Drawing.Size(260, 431)
        Me.InquiryListTblDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "inqCustomer"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Inquirer"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "inqDate"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'inqAgent
        '
        Me.inqAgent.DataPropertyName = "inqAgent"
        Me.inqAgent.HeaderText = "inqAgent"
        Me.inqAgent.Name = "inqAgent"
        Me.inqAgent.ReadOnly = True
        Me.inqAgent.Visible = False
        '
        'inqSalesMan
        '
        Me.inqSalesMan.DataPropertyName = "inqSalesMan"
        Me.inqSalesMan.HeaderText = "inqSalesMan"
        Me.inqSalesMan.Name = "inqSalesMan"
        Me.inqSalesMan.ReadOnly = True
        Me.inqSalesMan.Visible = False
        '
        'inqStatus
        '
        Me.inqStatus.DataPropertyName = "inqStatus"
        Me.inqStatus.HeaderText = "inqStatus"
        Me.inqStatus.Name = "inqStatus"
        Me.inqStatus.ReadOnly = True
        Me.inqStatus.Visible = False
        '
        'inqMobile
        '
        Me.inqMobile.DataPropertyName = "inqMobile"
        Me.inqMobile.HeaderText = "inqMobile"
        Me.inqMobile.Name = "inqMobile"
        Me.inqMobile.ReadOnly = True
        Me.inqMobile.Visible = False
        '
        'inqNotes
        '
        Me.inqNotes.DataPropertyName = "inqNotes"
        Me.inqNotes.HeaderText = "inqNotes"
        Me.inqNotes.Name = "inqNotes"
        Me.inqNotes.ReadOnly = True
        Me.inqNotes.Visible = False
        '
        'inqListID
        '
        Me.inqListID.DataPropertyName = "inqListID"
        Me.inqListID.HeaderText = "inqListID"
        Me.inqListID.Name = "inqListID"
        Me.inqListID.ReadOnly = True
        Me.inqListID.Visible = False
        '
        'InquiryListTblBindingSource
        '
        Me.InquiryListTblBindingSource.DataMember = "InquiryListTbl"
        Me.InquiryListTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'InqAgentLabel1
        '
        Me.InqAgentLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.InqAgentLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InquiryListTblBindingSource, "inqAgent", True))
        Me.InqAgentLabel1.Location = New System.Drawing.Point(367, 490)
        Me.InqAgentLabel1.Name = "InqAgentLabel1"
        Me.InqAgentLabel1.Size = New System.Drawing.Size(213, 24)
        Me.InqAgentLabel1.TabIndex = 1
        Me.InqAgentLabel1.Text = "Label1"
        Me.InqAgentLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InqSalesManLabel1
        '
        Me.InqSalesManLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.InqSalesManLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InquiryListTblBindingSource, "inqSalesMan", True))
        Me.InqSalesManLabel1.Location = New System.Drawing.Point(367, 515)
        Me.InqSalesManLabel1.Name = "InqSalesManLabel1"
        Me.InqSalesManLabel1.Size = New System.Drawing.Size(213, 24)
        Me.InqSalesManLabel1.TabIndex = 3
        Me.InqSalesManLabel1.Text = "Label1"
        Me.InqSalesManLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InqMobileLabel1
        '
        Me.InqMobileLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.InqMobileLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InquiryListTblBindingSource, "inqMobile", True))
        Me.InqMobileLabel1.Location = New System.Drawing.Point(367, 540)
        Me.InqMobileLabel1.Name = "InqMobileLabel1"
        Me.InqMobileLabel1.Size = New System.Drawing.Size(185, 24)
        Me.InqMobileLabel1.TabIndex = 1
        Me.InqMobileLabel1.Text = "Label1"
        Me.InqMobileLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'refreshBtn
        '
        Me.refreshBtn.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.refreshBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.refreshBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.refreshBtn.FlatAppearance.BorderSize = 0
        Me.refreshBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.refreshBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.refreshBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.refreshBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.refreshBtn.ForeColor = System.Drawing.Color.White
        Me.refreshBtn.Image = CType(resources.GetObject("refreshBtn.Image"), System.Drawing.Image)
        Me.refreshBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.refreshBtn.Location = New System.Drawing.Point(1091, 348)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(52, 55)
        Me.refreshBtn.TabIndex = 896
        Me.refreshBtn.Text = "Fresh"
        Me.refreshBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.refreshBtn.UseVisualStyleBackColor = False
        '
        'DeleteBtn
        '
        Me.DeleteBtn.BackColor = System.Drawing.Color.DarkRed
        Me.DeleteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DeleteBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DeleteBtn.FlatAppearance.BorderSize = 0
        Me.DeleteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DeleteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.DeleteBtn.ForeColor = System.Drawing.Color.White
        Me.DeleteBtn.Image = CType(resources.GetObject("DeleteBtn.Image"), System.Drawing.Image)
        Me.DeleteBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeleteBtn.Location = New System.Drawing.Point(1091, 292)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(52, 55)
        Me.DeleteBtn.TabIndex = 895
        Me.DeleteBtn.Text = "Delete"
        Me.DeleteBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DeleteBtn.UseVisualStyleBackColor = False
        '
        'EditBtn
        '
        Me.EditBtn.BackColor = System.Drawing.Color.Indigo
        Me.EditBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EditBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.EditBtn.FlatAppearance.BorderSize = 0
        Me.EditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.EditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.EditBtn.ForeColor = System.Drawing.Color.White
        Me.EditBtn.Image = CType(resources.GetObject("EditBtn.Image"), System.Drawing.Image)
        Me.EditBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EditBtn.Location = New System.Drawing.Point(1091, 236)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(52, 55)
        Me.EditBtn.TabIndex = 894
        Me.EditBtn.Text = "Update"
        Me.EditBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.EditBtn.UseVisualStyleBackColor = False
        '
        'NewBtn
        '
        Me.NewBtn.BackColor = System.Drawing.Color.DarkGreen
        Me.NewBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NewBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NewBtn.FlatAppearance.BorderSize = 0
        Me.NewBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.NewBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.NewBtn.ForeColor = System.Drawing.Color.White
        Me.NewBtn.Image = CType(resources.GetObject("NewBtn.Image"), System.Drawing.Image)
        Me.NewBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NewBtn.Location = New System.Drawing.Point(1091, 180)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Size = New System.Drawing.Size(52, 55)
        Me.NewBtn.TabIndex = 893
        Me.NewBtn.Text = "New"
        Me.NewBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.NewBtn.UseVisualStyleBackColor = False
        '
        'refreshtimer
        '
        Me.refreshtimer.Interval = 500
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(475, 601)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 898
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FillByinqStatusinqBranchToolStrip
        '
        Me.FillByinqStatusinqBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InqStatusToolStripLabel, Me.InqStatusToolStripTextBox, Me.InqBranchToolStripLabel, Me.InqBranchToolStripTextBox, Me.FillByinqStatusinqBranchToolStripButton})
        Me.FillByinqStatusinqBranchToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByinqStatusinqBranchToolStrip.Name = "FillByinqStatusinqBranchToolStrip"
        Me.FillByinqStatusinqBranchToolStrip.Size = New System.Drawing.Size(1164, 25)
        Me.FillByinqStatusinqBranchToolStrip.TabIndex = 899
        Me.FillByinqStatusinqBranchToolStrip.Text = "FillByinqStatusinqBranchToolStrip"
        Me.FillByinqStatusinqBranchToolStrip.Visible = False
        '
        'InqStatusToolStripLabel
        '
        Me.InqStatusToolStripLabel.Name = "InqStatusToolStripLabel"
        Me.InqStatusToolStripLabel.Size = New System.Drawing.Size(59, 22)
        Me.InqStatusToolStripLabel.Text = "inqStatus:"
        '
        'InqStatusToolStripTextBox
        '
        Me.InqStatusToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.InqStatusToolStripTextBox.Name = "InqStatusToolStripTextBox"
        Me.InqStatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'InqBranchToolStripLabel
        '
        Me.InqBranchToolStripLabel.Name = "InqBranchToolStripLabel"
        Me.InqBranchToolStripLabel.Size = New System.Drawing.Size(64, 22)
        Me.InqBranchToolStripLabel.Text = "inqBranch:"
        '
        'InqBranchToolStripTextBox
        '
        Me.InqBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.InqBranchToolStripTextBox.Name = "InqBranchToolStripTextBox"
        Me.InqBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByinqStatusinqBranchToolStripButton
        '
        Me.FillByinqStatusinqBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByinqStatusinqBranchToolStripButton.Name = "FillByinqStatusinqBranchToolStripButton"
        Me.FillByinqStatusinqBranchToolStripButton.Size = New System.Drawing.Size(142, 22)
        Me.FillByinqStatusinqBranchToolStripButton.Text = "FillByinqStatusinqBranch"
        '
        'InquiryStatusTblTableAdapter
        '
        Me.InquiryStatusTblTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.CLTraItmRptTableAdapter = Nothing
        Me.TableAdapterManager.CLTraSingleRptTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTBLTableAdapter = Me.CompanyTBLTableAdapter1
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
        Me.TableAdapterManager.InquiryStatusTblTableAdapter = Me.InquiryStatusTblTableAdapter
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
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
        'CompanyTBLTableAdapter1
        '
        Me.CompanyTBLTableAdapter1.ClearBeforeFill = True
        '
        'InquiryListTblTableAdapter
        '
        Me.InquiryListTblTableAdapter.ClearBeforeFill = True
        '
        'InqNotesTextBox
        '
        Me.InqNotesTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.InqNotesTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InqNotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InquiryListTblBindingSource, "inqNotes", True))
        Me.InqNotesTextBox.Location = New System.Drawing.Point(560, 82)
        Me.InqNotesTextBox.Multiline = True
        Me.InqNotesTextBox.Name = "InqNotesTextBox"
        Me.InqNotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.InqNotesTextBox.Size = New System.Drawing.Size(517, 395)
        Me.InqNotesTextBox.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(19, 520)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(36, 36)
        Me.Button2.TabIndex = 900
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'WhatsAppBtn
        '
        Me.WhatsAppBtn.BackColor = System.Drawing.Color.ForestGreen
        Me.WhatsAppBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WhatsAppBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.WhatsAppBtn.FlatAppearance.BorderSize = 0
        Me.WhatsAppBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.WhatsAppBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.WhatsAppBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WhatsAppBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.WhatsAppBtn.ForeColor = System.Drawing.Color.White
        Me.WhatsAppBtn.Image = CType(resources.GetObject("WhatsAppBtn.Image"), System.Drawing.Image)
        Me.WhatsAppBtn.Location = New System.Drawing.Point(549, 540)
        Me.WhatsAppBtn.Name = "WhatsAppBtn"
        Me.WhatsAppBtn.Size = New System.Drawing.Size(31, 24)
        Me.WhatsAppBtn.TabIndex = 901
        Me.WhatsAppBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.WhatsAppBtn.UseVisualStyleBackColor = False
        '
        'InquiryMgmt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1164, 574)
        Me.Controls.Add(Me.WhatsAppBtn)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.InqNotesTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.refreshBtn)
        Me.Controls.Add(Me.DeleteBtn)
        Me.Controls.Add(Me.EditBtn)
        Me.Controls.Add(Me.NewBtn)
        Me.Controls.Add(InqMobileLabel)
        Me.Controls.Add(Me.InqMobileLabel1)
        Me.Controls.Add(InqSalesManLabel)
        Me.Controls.Add(Me.InqSalesManLabel1)
        Me.Controls.Add(InqAgentLabel)
        Me.Controls.Add(Me.InqAgentLabel1)
        Me.Controls.Add(Me.InquiryListTblDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.FillByinqStatusinqBranchToolStrip)
        Me.Controls.Add(Me.InquiryStatusTblBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "InquiryMgmt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InquiryMgmt"
        CType(Me.InquiryStatusTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InquiryStatusTblBindingNavigator.ResumeLayout(False)
        Me.InquiryStatusTblBindingNavigator.PerformLayout()
        CType(Me.InquiryStatusTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InquiryStatusTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.InquiryListTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InquiryListTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByinqStatusinqBranchToolStrip.ResumeLayout(False)
        Me.FillByinqStatusinqBranchToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents InquiryStatusTblBindingSource As BindingSource
    Friend WithEvents InquiryStatusTblTableAdapter As DordaFenDBDataSetTableAdapters.InquiryStatusTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents InquiryStatusTblBindingNavigator As BindingNavigator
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
    Friend WithEvents InquiryStatusTblBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents InquiryStatusTblDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents CompanyTBLTableAdapter1 As DordaFenDBDataSetTableAdapters.CompanyTBLTableAdapter
    Friend WithEvents Panel1 As Panel
    Friend WithEvents InquiryListTblBindingSource As BindingSource
    Friend WithEvents InquiryListTblTableAdapter As DordaFenDBDataSetTableAdapters.InquiryListTblTableAdapter
    Friend WithEvents InquiryListTblDataGridView As DataGridView
    Friend WithEvents InqAgentLabel1 As Label
    Friend WithEvents InqSalesManLabel1 As Label
    Friend WithEvents InqMobileLabel1 As Label
    Friend WithEvents refreshBtn As Button
    Friend WithEvents DeleteBtn As Button
    Friend WithEvents EditBtn As Button
    Friend WithEvents NewBtn As Button
    Friend WithEvents refreshtimer As Timer
    Friend WithEvents Button1 As Button
    Friend WithEvents FillByinqStatusinqBranchToolStrip As ToolStrip
    Friend WithEvents InqStatusToolStripLabel As ToolStripLabel
    Friend WithEvents InqStatusToolStripTextBox As ToolStripTextBox
    Friend WithEvents InqBranchToolStripLabel As ToolStripLabel
    Friend WithEvents InqBranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByinqStatusinqBranchToolStripButton As ToolStripButton
    Friend WithEvents InqNotesTextBox As TextBox
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents inqAgent As DataGridViewTextBoxColumn
    Friend WithEvents inqSalesMan As DataGridViewTextBoxColumn
    Friend WithEvents inqStatus As DataGridViewTextBoxColumn
    Friend WithEvents inqMobile As DataGridViewTextBoxColumn
    Friend WithEvents inqNotes As DataGridViewTextBoxColumn
    Friend WithEvents inqListID As DataGridViewTextBoxColumn
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents WhatsAppBtn As Button
    Friend WithEvents Timer1 As Timer
End Class
