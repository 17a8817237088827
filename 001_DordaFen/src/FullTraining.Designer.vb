<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FullTraining
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FullTraining))
        Dim ApplicationLabel As System.Windows.Forms.Label
        Dim ModuleLabel As System.Windows.Forms.Label
        Dim HeadingLabel As System.Windows.Forms.Label
        Dim VideoLinkLabel As System.Windows.Forms.Label
        Me.Trainin_TBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Trainin_TBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenTrainingDataSet = New DordaFen.DordaFenTrainingDataSet()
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
        Me.Trainin_TBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Trainin_TBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.addbtn = New System.Windows.Forms.Button()
        Me.btnsearch = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ColorBtn = New System.Windows.Forms.Button()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.VideoLinkTextBox = New System.Windows.Forms.TextBox()
        Me.HeadingTextBox = New System.Windows.Forms.TextBox()
        Me.ModuleTextBox = New System.Windows.Forms.TextBox()
        Me.ApplicationTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LINKTXT = New System.Windows.Forms.TextBox()
        Me.HEADINGTXT = New System.Windows.Forms.TextBox()
        Me.moduletxt = New System.Windows.Forms.TextBox()
        Me.appcombo = New System.Windows.Forms.ComboBox()
        Me.ModuleCombo = New System.Windows.Forms.ComboBox()
        Me.FillByAppToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ApplicationToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ApplicationToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByAppToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Trainin_TBLTableAdapter = New DordaFen.DordaFenTrainingDataSetTableAdapters.Trainin_TBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenTrainingDataSetTableAdapters.TableAdapterManager()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        ApplicationLabel = New System.Windows.Forms.Label()
        ModuleLabel = New System.Windows.Forms.Label()
        HeadingLabel = New System.Windows.Forms.Label()
        VideoLinkLabel = New System.Windows.Forms.Label()
        CType(Me.Trainin_TBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Trainin_TBLBindingNavigator.SuspendLayout()
        CType(Me.Trainin_TBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenTrainingDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Trainin_TBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.FillByAppToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ApplicationLabel
        '
        ApplicationLabel.AutoSize = True
        ApplicationLabel.Location = New System.Drawing.Point(479, 32)
        ApplicationLabel.Name = "ApplicationLabel"
        ApplicationLabel.Size = New System.Drawing.Size(62, 13)
        ApplicationLabel.TabIndex = 9
        ApplicationLabel.Text = "Application:"
        '
        'ModuleLabel
        '
        ModuleLabel.AutoSize = True
        ModuleLabel.Location = New System.Drawing.Point(496, 60)
        ModuleLabel.Name = "ModuleLabel"
        ModuleLabel.Size = New System.Drawing.Size(45, 13)
        ModuleLabel.TabIndex = 11
        ModuleLabel.Text = "Module:"
        '
        'HeadingLabel
        '
        HeadingLabel.AutoSize = True
        HeadingLabel.Location = New System.Drawing.Point(491, 86)
        HeadingLabel.Name = "HeadingLabel"
        HeadingLabel.Size = New System.Drawing.Size(50, 13)
        HeadingLabel.TabIndex = 13
        HeadingLabel.Text = "Heading:"
        '
        'VideoLinkLabel
        '
        VideoLinkLabel.AutoSize = True
        VideoLinkLabel.Location = New System.Drawing.Point(481, 112)
        VideoLinkLabel.Name = "VideoLinkLabel"
        VideoLinkLabel.Size = New System.Drawing.Size(60, 13)
        VideoLinkLabel.TabIndex = 15
        VideoLinkLabel.Text = "Video Link:"
        '
        'Trainin_TBLBindingNavigator
        '
        Me.Trainin_TBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Trainin_TBLBindingNavigator.BindingSource = Me.Trainin_TBLBindingSource
        Me.Trainin_TBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Trainin_TBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Trainin_TBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Trainin_TBLBindingNavigatorSaveItem})
        Me.Trainin_TBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Trainin_TBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Trainin_TBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Trainin_TBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Trainin_TBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Trainin_TBLBindingNavigator.Name = "Trainin_TBLBindingNavigator"
        Me.Trainin_TBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Trainin_TBLBindingNavigator.Size = New System.Drawing.Size(1279, 25)
        Me.Trainin_TBLBindingNavigator.TabIndex = 0
        Me.Trainin_TBLBindingNavigator.Text = "BindingNavigator1"
        Me.Trainin_TBLBindingNavigator.Visible = False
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
        'Trainin_TBLBindingSource
        '
        Me.Trainin_TBLBindingSource.DataMember = "Trainin_TBL"
        Me.Trainin_TBLBindingSource.DataSource = Me.DordaFenTrainingDataSet
        '
        'DordaFenTrainingDataSet
        '
        Me.DordaFenTrainingDataSet.DataSetName = "DordaFenTrainingDataSet"
        Me.DordaFenTrainingDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Trainin_TBLBindingNavigatorSaveItem
        '
        Me.Trainin_TBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Trainin_TBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("Trainin_TBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Trainin_TBLBindingNavigatorSaveItem.Name = "Trainin_TBLBindingNavigatorSaveItem"
        Me.Trainin_TBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Trainin_TBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Trainin_TBLDataGridView
        '
        Me.Trainin_TBLDataGridView.AllowUserToAddRows = False
        Me.Trainin_TBLDataGridView.AllowUserToDeleteRows = False
        Me.Trainin_TBLDataGridView.AutoGenerateColumns = False
        Me.Trainin_TBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Trainin_TBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.Trainin_TBLDataGridView.DataSource = Me.Trainin_TBLBindingSource
        Me.Trainin_TBLDataGridView.Location = New System.Drawing.Point(320, 80)
        Me.Trainin_TBLDataGridView.Name = "Trainin_TBLDataGridView"
        Me.Trainin_TBLDataGridView.ReadOnly = True
        Me.Trainin_TBLDataGridView.Size = New System.Drawing.Size(98, 106)
        Me.Trainin_TBLDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "TrID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "TrID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Application"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Application"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Module"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Module"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Heading"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Heading"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "VideoLink"
        Me.DataGridViewTextBoxColumn5.HeaderText = "VideoLink"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(252, 25)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(166, 20)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = "Data Source=dbhost.example\TRAININGSQL;Initial Catalog=DordaFenTraining;Persist Security Info=True;User ID=<user>;Password=<password>"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.LightBlue
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(285, 39)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(760, 524)
        Me.FlowLayoutPanel1.TabIndex = 7
        '
        'addbtn
        '
        Me.addbtn.BackColor = System.Drawing.Color.LightPink
        Me.addbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addbtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addbtn.Location = New System.Drawing.Point(21, 194)
        Me.addbtn.Name = "addbtn"
        Me.addbtn.Size = New System.Drawing.Size(133, 48)
        Me.addbtn.TabIndex = 46
        Me.addbtn.Tag = ""
        Me.addbtn.Text = "1"
        Me.addbtn.UseVisualStyleBackColor = False
        '
        'btnsearch
        '
        Me.btnsearch.BackColor = System.Drawing.Color.LightPink
        Me.btnsearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsearch.Location = New System.Drawing.Point(357, 204)
        Me.btnsearch.Name = "btnsearch"
        Me.btnsearch.Size = New System.Drawing.Size(61, 38)
        Me.btnsearch.TabIndex = 47
        Me.btnsearch.Text = "1"
        Me.btnsearch.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ColorBtn)
        Me.Panel1.Controls.Add(Me.addbtn)
        Me.Panel1.Controls.Add(Me.SaveBtn)
        Me.Panel1.Controls.Add(Me.btnsearch)
        Me.Panel1.Controls.Add(VideoLinkLabel)
        Me.Panel1.Controls.Add(Me.VideoLinkTextBox)
        Me.Panel1.Controls.Add(HeadingLabel)
        Me.Panel1.Controls.Add(Me.Trainin_TBLDataGridView)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.HeadingTextBox)
        Me.Panel1.Controls.Add(ModuleLabel)
        Me.Panel1.Controls.Add(Me.ModuleTextBox)
        Me.Panel1.Controls.Add(ApplicationLabel)
        Me.Panel1.Controls.Add(Me.ApplicationTextBox)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.LINKTXT)
        Me.Panel1.Controls.Add(Me.HEADINGTXT)
        Me.Panel1.Controls.Add(Me.moduletxt)
        Me.Panel1.Controls.Add(Me.appcombo)
        Me.Panel1.Location = New System.Drawing.Point(33, 478)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(138, 21)
        Me.Panel1.TabIndex = 48
        '
        'ColorBtn
        '
        Me.ColorBtn.BackColor = System.Drawing.Color.DarkRed
        Me.ColorBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColorBtn.ForeColor = System.Drawing.Color.Orange
        Me.ColorBtn.Location = New System.Drawing.Point(330, 266)
        Me.ColorBtn.Name = "ColorBtn"
        Me.ColorBtn.Size = New System.Drawing.Size(130, 51)
        Me.ColorBtn.TabIndex = 49
        Me.ColorBtn.Text = "1"
        Me.ColorBtn.UseVisualStyleBackColor = False
        Me.ColorBtn.Visible = False
        '
        'SaveBtn
        '
        Me.SaveBtn.Location = New System.Drawing.Point(252, 204)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(75, 23)
        Me.SaveBtn.TabIndex = 20
        Me.SaveBtn.Text = "Button1"
        Me.SaveBtn.UseVisualStyleBackColor = True
        '
        'VideoLinkTextBox
        '
        Me.VideoLinkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Trainin_TBLBindingSource, "VideoLink", True))
        Me.VideoLinkTextBox.Location = New System.Drawing.Point(547, 109)
        Me.VideoLinkTextBox.Name = "VideoLinkTextBox"
        Me.VideoLinkTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VideoLinkTextBox.TabIndex = 16
        '
        'HeadingTextBox
        '
        Me.HeadingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Trainin_TBLBindingSource, "Heading", True))
        Me.HeadingTextBox.Location = New System.Drawing.Point(547, 83)
        Me.HeadingTextBox.Name = "HeadingTextBox"
        Me.HeadingTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HeadingTextBox.TabIndex = 14
        '
        'ModuleTextBox
        '
        Me.ModuleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Trainin_TBLBindingSource, "Module", True))
        Me.ModuleTextBox.Location = New System.Drawing.Point(547, 57)
        Me.ModuleTextBox.Name = "ModuleTextBox"
        Me.ModuleTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ModuleTextBox.TabIndex = 12
        '
        'ApplicationTextBox
        '
        Me.ApplicationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Trainin_TBLBindingSource, "Application", True))
        Me.ApplicationTextBox.Location = New System.Drawing.Point(547, 29)
        Me.ApplicationTextBox.Name = "ApplicationTextBox"
        Me.ApplicationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ApplicationTextBox.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Link"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Heading"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Module"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Application"
        '
        'LINKTXT
        '
        Me.LINKTXT.Location = New System.Drawing.Point(21, 160)
        Me.LINKTXT.Name = "LINKTXT"
        Me.LINKTXT.Size = New System.Drawing.Size(293, 20)
        Me.LINKTXT.TabIndex = 3
        '
        'HEADINGTXT
        '
        Me.HEADINGTXT.Location = New System.Drawing.Point(21, 116)
        Me.HEADINGTXT.Name = "HEADINGTXT"
        Me.HEADINGTXT.Size = New System.Drawing.Size(293, 20)
        Me.HEADINGTXT.TabIndex = 2
        '
        'moduletxt
        '
        Me.moduletxt.Location = New System.Drawing.Point(21, 73)
        Me.moduletxt.Name = "moduletxt"
        Me.moduletxt.Size = New System.Drawing.Size(293, 20)
        Me.moduletxt.TabIndex = 1
        '
        'appcombo
        '
        Me.appcombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.appcombo.FormattingEnabled = True
        Me.appcombo.Items.AddRange(New Object() {"DordaFen ERP", "DordaFen POS", "ChequePulse"})
        Me.appcombo.Location = New System.Drawing.Point(21, 34)
        Me.appcombo.Name = "appcombo"
        Me.appcombo.Size = New System.Drawing.Size(177, 21)
        Me.appcombo.TabIndex = 0
        '
        'ModuleCombo
        '
        Me.ModuleCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModuleCombo.FormattingEnabled = True
        Me.ModuleCombo.Items.AddRange(New Object() {"Purchase", "Sales"})
        Me.ModuleCombo.Location = New System.Drawing.Point(54, 309)
        Me.ModuleCombo.Name = "ModuleCombo"
        Me.ModuleCombo.Size = New System.Drawing.Size(177, 21)
        Me.ModuleCombo.TabIndex = 49
        '
        'FillByAppToolStrip
        '
        Me.FillByAppToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApplicationToolStripLabel, Me.ApplicationToolStripTextBox, Me.FillByAppToolStripButton})
        Me.FillByAppToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.FillByAppToolStrip.Name = "FillByAppToolStrip"
        Me.FillByAppToolStrip.Size = New System.Drawing.Size(660, 25)
        Me.FillByAppToolStrip.TabIndex = 50
        Me.FillByAppToolStrip.Text = "FillByAppToolStrip"
        Me.FillByAppToolStrip.Visible = False
        '
        'ApplicationToolStripLabel
        '
        Me.ApplicationToolStripLabel.Name = "ApplicationToolStripLabel"
        Me.ApplicationToolStripLabel.Size = New System.Drawing.Size(71, 22)
        Me.ApplicationToolStripLabel.Text = "Application:"
        '
        'ApplicationToolStripTextBox
        '
        Me.ApplicationToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ApplicationToolStripTextBox.Name = "ApplicationToolStripTextBox"
        Me.ApplicationToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByAppToolStripButton
        '
        Me.FillByAppToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByAppToolStripButton.Name = "FillByAppToolStripButton"
        Me.FillByAppToolStripButton.Size = New System.Drawing.Size(61, 22)
        Me.FillByAppToolStripButton.Text = "FillByApp"
        '
        'Trainin_TBLTableAdapter
        '
        Me.Trainin_TBLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Trainin_TBLTableAdapter = Me.Trainin_TBLTableAdapter
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenTrainingDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(963, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 33)
        Me.Button4.TabIndex = 415
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(1054, 33)
        Me.MoveLbl.TabIndex = 416
        Me.MoveLbl.Text = "  Training"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FullTraining
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(1054, 572)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.ModuleCombo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.FillByAppToolStrip)
        Me.Controls.Add(Me.Trainin_TBLBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FullTraining"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FullTraining"
        CType(Me.Trainin_TBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Trainin_TBLBindingNavigator.ResumeLayout(False)
        Me.Trainin_TBLBindingNavigator.PerformLayout()
        CType(Me.Trainin_TBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenTrainingDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Trainin_TBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.FillByAppToolStrip.ResumeLayout(False)
        Me.FillByAppToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DordaFenTrainingDataSet As DordaFen.DordaFenTrainingDataSet
    Friend WithEvents Trainin_TBLBindingSource As BindingSource
    Friend WithEvents Trainin_TBLTableAdapter As DordaFen.DordaFenTrainingDataSetTableAdapters.Trainin_TBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenTrainingDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Trainin_TBLBindingNavigator As BindingNavigator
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
    Friend WithEvents Trainin_TBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents Trainin_TBLDataGridView As DataGridView
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents addbtn As Button
    Friend WithEvents btnsearch As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents LINKTXT As TextBox
    Friend WithEvents HEADINGTXT As TextBox
    Friend WithEvents moduletxt As TextBox
    Friend WithEvents appcombo As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents VideoLinkTextBox As TextBox
    Friend WithEvents HeadingTextBox As TextBox
    Friend WithEvents ModuleTextBox As TextBox
    Friend WithEvents ApplicationTextBox As TextBox
    Friend WithEvents SaveBtn As Button
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents ColorBtn As Button
    Friend WithEvents ModuleCombo As ComboBox
    Friend WithEvents FillByAppToolStrip As ToolStrip
    Friend WithEvents ApplicationToolStripLabel As ToolStripLabel
    Friend WithEvents ApplicationToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByAppToolStripButton As ToolStripButton
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
End Class
