<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BudgetHead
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BudgetHead))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ShortKeyTxt = New System.Windows.Forms.TextBox()
        Me.ShortKeysBtn = New System.Windows.Forms.Button()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.HomeBtn = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.BudgetDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.BudgetMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFenDBDataSet()
        Me.BudgetMainDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.BudAmount = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.BudDescription = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.BudEndDt = New System.Windows.Forms.DateTimePicker()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BudStartDt = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BudName = New System.Windows.Forms.TextBox()
        Me.SaveBtn2 = New System.Windows.Forms.Button()
        Me.BudgetMainBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.BudgetMainBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BudgetMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudMainBranch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.BudgetAssignDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BudgetAssignBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FillByBudgetAssignNameToolStrip = New System.Windows.Forms.ToolStrip()
        Me.BudgetAssignNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.BudgetAssignNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByBudgetAssignNameToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.BudgetMainTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BudgetMainTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BudgetAssignTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BudgetAssignTableAdapter()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.perdeltxt = New System.Windows.Forms.TextBox()
        Me.peredittxt = New System.Windows.Forms.TextBox()
        Me.pernewtxt = New System.Windows.Forms.TextBox()
        Me.perviewtxt = New System.Windows.Forms.TextBox()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.BudgetMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BudgetMainDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.BudgetMainBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BudgetMainBindingNavigator.SuspendLayout()
        CType(Me.BudgetMainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BudgetAssignDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BudgetAssignBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByBudgetAssignNameToolStrip.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.CadetBlue
        Me.Panel3.Controls.Add(Me.ShortKeyTxt)
        Me.Panel3.Controls.Add(Me.ShortKeysBtn)
        Me.Panel3.Controls.Add(Me.DeleteBtn)
        Me.Panel3.Controls.Add(Me.EditBtn)
        Me.Panel3.Controls.Add(Me.NewBtn)
        Me.Panel3.Controls.Add(Me.HomeBtn)
        Me.Panel3.Location = New System.Drawing.Point(-1, 43)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(185, 300)
        Me.Panel3.TabIndex = 334
        Me.Panel3.UseWaitCursor = True
        '
        'ShortKeyTxt
        '
        Me.ShortKeyTxt.Location = New System.Drawing.Point(75, 201)
        Me.ShortKeyTxt.Multiline = True
        Me.ShortKeyTxt.Name = "ShortKeyTxt"
        Me.ShortKeyTxt.Size = New System.Drawing.Size(97, 21)
        Me.ShortKeyTxt.TabIndex = 378
        Me.ShortKeyTxt.Text = "F1 : Home" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F2 : Edit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F3 : New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ctrl+Del : Delete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter : Nex" &
    "t Tab" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esc : Close"
        Me.ShortKeyTxt.UseWaitCursor = True
        Me.ShortKeyTxt.Visible = False
        '
        'ShortKeysBtn
        '
        Me.ShortKeysBtn.BackColor = System.Drawing.Color.Transparent
        Me.ShortKeysBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ShortKeysBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ShortKeysBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ShortKeysBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ShortKeysBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShortKeysBtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortKeysBtn.ForeColor = System.Drawing.Color.White
        Me.ShortKeysBtn.Location = New System.Drawing.Point(14, 260)
        Me.ShortKeysBtn.Name = "ShortKeysBtn"
        Me.ShortKeysBtn.Size = New System.Drawing.Size(157, 23)
        Me.ShortKeysBtn.TabIndex = 375
        Me.ShortKeysBtn.Text = "Short Keys"
        Me.ShortKeysBtn.UseVisualStyleBackColor = False
        Me.ShortKeysBtn.UseWaitCursor = True
        '
        'DeleteBtn
        '
        Me.DeleteBtn.BackColor = System.Drawing.Color.CadetBlue
        Me.DeleteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DeleteBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DeleteBtn.FlatAppearance.BorderSize = 0
        Me.DeleteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DeleteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteBtn.ForeColor = System.Drawing.Color.White
        Me.DeleteBtn.Image = CType(resources.GetObject("DeleteBtn.Image"), System.Drawing.Image)
        Me.DeleteBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteBtn.Location = New System.Drawing.Point(1, 159)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(195, 50)
        Me.DeleteBtn.TabIndex = 330
        Me.DeleteBtn.Text = "          Delete"
        Me.DeleteBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteBtn.UseVisualStyleBackColor = False
        Me.DeleteBtn.UseWaitCursor = True
        '
        'EditBtn
        '
        Me.EditBtn.BackColor = System.Drawing.Color.CadetBlue
        Me.EditBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EditBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.EditBtn.FlatAppearance.BorderSize = 0
        Me.EditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.EditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditBtn.ForeColor = System.Drawing.Color.White
        Me.EditBtn.Image = CType(resources.GetObject("EditBtn.Image"), System.Drawing.Image)
        Me.EditBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EditBtn.Location = New System.Drawing.Point(1, 107)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(195, 50)
        Me.EditBtn.TabIndex = 190
        Me.EditBtn.Text = "          Edit"
        Me.EditBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EditBtn.UseVisualStyleBackColor = False
        Me.EditBtn.UseWaitCursor = True
        '
        'NewBtn
        '
        Me.NewBtn.BackColor = System.Drawing.Color.CadetBlue
        Me.NewBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NewBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NewBtn.FlatAppearance.BorderSize = 0
        Me.NewBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.NewBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewBtn.ForeColor = System.Drawing.Color.White
        Me.NewBtn.Image = CType(resources.GetObject("NewBtn.Image"), System.Drawing.Image)
        Me.NewBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NewBtn.Location = New System.Drawing.Point(1, 55)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Size = New System.Drawing.Size(195, 50)
        Me.NewBtn.TabIndex = 189
        Me.NewBtn.Text = "          New"
        Me.NewBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NewBtn.UseVisualStyleBackColor = False
        Me.NewBtn.UseWaitCursor = True
        '
        'HomeBtn
        '
        Me.HomeBtn.BackColor = System.Drawing.Color.CadetBlue
        Me.HomeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HomeBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.HomeBtn.FlatAppearance.BorderSize = 0
        Me.HomeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.HomeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.HomeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HomeBtn.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeBtn.ForeColor = System.Drawing.Color.White
        Me.HomeBtn.Image = CType(resources.GetObject("HomeBtn.Image"), System.Drawing.Image)
        Me.HomeBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HomeBtn.Location = New System.Drawing.Point(1, 3)
        Me.HomeBtn.Name = "HomeBtn"
        Me.HomeBtn.Size = New System.Drawing.Size(195, 50)
        Me.HomeBtn.TabIndex = 188
        Me.HomeBtn.Text = "          Home"
        Me.HomeBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HomeBtn.UseVisualStyleBackColor = False
        Me.HomeBtn.UseWaitCursor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.CadetBlue
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(-1, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(735, 45)
        Me.Panel2.TabIndex = 335
        Me.Panel2.UseWaitCursor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.CadetBlue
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
        Me.Button5.UseWaitCursor = True
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.BackColor = System.Drawing.Color.CadetBlue
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(60, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(130, 24)
        Me.TittleHead.TabIndex = 45
        Me.TittleHead.Text = "Budget Head"
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TittleHead.UseWaitCursor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.CadetBlue
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(641, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 45)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.UseWaitCursor = True
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(186, 23)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(542, 309)
        Me.TabControl1.TabIndex = 336
        Me.TabControl1.UseWaitCursor = True
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.BudgetDescriptionTextBox)
        Me.TabPage1.Controls.Add(Me.BudgetMainDataGridView1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(534, 280)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.UseWaitCursor = True
        '
        'BudgetDescriptionTextBox
        '
        Me.BudgetDescriptionTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.BudgetDescriptionTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BudgetDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BudgetMainBindingSource, "BudgetDescription", True))
        Me.BudgetDescriptionTextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BudgetDescriptionTextBox.Location = New System.Drawing.Point(3, 183)
        Me.BudgetDescriptionTextBox.Multiline = True
        Me.BudgetDescriptionTextBox.Name = "BudgetDescriptionTextBox"
        Me.BudgetDescriptionTextBox.Size = New System.Drawing.Size(528, 94)
        Me.BudgetDescriptionTextBox.TabIndex = 2
        Me.BudgetDescriptionTextBox.UseWaitCursor = True
        '
        'BudgetMainBindingSource
        '
        Me.BudgetMainBindingSource.DataMember = "BudgetMain"
        Me.BudgetMainBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BudgetMainDataGridView1
        '
        Me.BudgetMainDataGridView1.AllowUserToAddRows = False
        Me.BudgetMainDataGridView1.AllowUserToDeleteRows = False
        Me.BudgetMainDataGridView1.AutoGenerateColumns = False
        Me.BudgetMainDataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.BudgetMainDataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BudgetMainDataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.BudgetMainDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BudgetMainDataGridView1.ColumnHeadersVisible = False
        Me.BudgetMainDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.BudgetMainDataGridView1.DataSource = Me.BudgetMainBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BudgetMainDataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.BudgetMainDataGridView1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BudgetMainDataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.BudgetMainDataGridView1.Name = "BudgetMainDataGridView1"
        Me.BudgetMainDataGridView1.ReadOnly = True
        Me.BudgetMainDataGridView1.RowHeadersVisible = False
        Me.BudgetMainDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BudgetMainDataGridView1.Size = New System.Drawing.Size(528, 174)
        Me.BudgetMainDataGridView1.TabIndex = 0
        Me.BudgetMainDataGridView1.UseWaitCursor = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "BudgetName"
        Me.DataGridViewTextBoxColumn8.HeaderText = "BudgetName"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "BudgetStartDT"
        Me.DataGridViewTextBoxColumn10.HeaderText = "BudgetStartDT"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "BudgetEndDT"
        Me.DataGridViewTextBoxColumn11.HeaderText = "BudgetEndDT"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "BudgetAmt"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "n3"
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn12.HeaderText = "BudgetAmt"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 150
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.BudAmount)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.BudDescription)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.BudEndDt)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.BudStartDt)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.BudName)
        Me.TabPage2.Controls.Add(Me.SaveBtn2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(534, 280)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.UseWaitCursor = True
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.CadetBlue
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(11, 213)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(128, 22)
        Me.Button7.TabIndex = 111
        Me.Button7.Text = "Allocated Amount"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.UseWaitCursor = True
        '
        'BudAmount
        '
        Me.BudAmount.BackColor = System.Drawing.Color.White
        Me.BudAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BudAmount.Location = New System.Drawing.Point(139, 213)
        Me.BudAmount.Name = "BudAmount"
        Me.BudAmount.Size = New System.Drawing.Size(146, 22)
        Me.BudAmount.TabIndex = 110
        Me.BudAmount.UseWaitCursor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.CadetBlue
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(11, 105)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(507, 22)
        Me.Button6.TabIndex = 109
        Me.Button6.Text = "Description"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.UseWaitCursor = True
        '
        'BudDescription
        '
        Me.BudDescription.BackColor = System.Drawing.Color.White
        Me.BudDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BudDescription.Location = New System.Drawing.Point(11, 127)
        Me.BudDescription.Multiline = True
        Me.BudDescription.Name = "BudDescription"
        Me.BudDescription.Size = New System.Drawing.Size(507, 74)
        Me.BudDescription.TabIndex = 108
        Me.BudDescription.UseWaitCursor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.CadetBlue
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(271, 71)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(128, 22)
        Me.Button3.TabIndex = 107
        Me.Button3.Text = "End Date"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.UseWaitCursor = True
        '
        'BudEndDt
        '
        Me.BudEndDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BudEndDt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.BudEndDt.Location = New System.Drawing.Point(399, 71)
        Me.BudEndDt.Name = "BudEndDt"
        Me.BudEndDt.Size = New System.Drawing.Size(119, 22)
        Me.BudEndDt.TabIndex = 106
        Me.BudEndDt.UseWaitCursor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.CadetBlue
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(11, 71)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 22)
        Me.Button2.TabIndex = 105
        Me.Button2.Text = "Start Date"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.UseWaitCursor = True
        '
        'BudStartDt
        '
        Me.BudStartDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BudStartDt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.BudStartDt.Location = New System.Drawing.Point(139, 71)
        Me.BudStartDt.Name = "BudStartDt"
        Me.BudStartDt.Size = New System.Drawing.Size(119, 22)
        Me.BudStartDt.TabIndex = 104
        Me.BudStartDt.UseWaitCursor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.CadetBlue
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(11, 37)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 22)
        Me.Button1.TabIndex = 103
        Me.Button1.Text = "Budget Name"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.UseWaitCursor = True
        '
        'BudName
        '
        Me.BudName.BackColor = System.Drawing.Color.White
        Me.BudName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BudName.Location = New System.Drawing.Point(139, 37)
        Me.BudName.Name = "BudName"
        Me.BudName.Size = New System.Drawing.Size(379, 22)
        Me.BudName.TabIndex = 101
        Me.BudName.UseWaitCursor = True
        '
        'SaveBtn2
        '
        Me.SaveBtn2.BackColor = System.Drawing.Color.CadetBlue
        Me.SaveBtn2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveBtn2.FlatAppearance.BorderSize = 0
        Me.SaveBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn2.ForeColor = System.Drawing.Color.White
        Me.SaveBtn2.Location = New System.Drawing.Point(320, 208)
        Me.SaveBtn2.Name = "SaveBtn2"
        Me.SaveBtn2.Size = New System.Drawing.Size(198, 28)
        Me.SaveBtn2.TabIndex = 102
        Me.SaveBtn2.Text = "Save"
        Me.SaveBtn2.UseVisualStyleBackColor = False
        Me.SaveBtn2.UseWaitCursor = True
        '
        'BudgetMainBindingNavigator
        '
        Me.BudgetMainBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BudgetMainBindingNavigator.BindingSource = Me.BudgetMainBindingSource
        Me.BudgetMainBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BudgetMainBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BudgetMainBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BudgetMainBindingNavigatorSaveItem})
        Me.BudgetMainBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BudgetMainBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BudgetMainBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BudgetMainBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BudgetMainBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BudgetMainBindingNavigator.Name = "BudgetMainBindingNavigator"
        Me.BudgetMainBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BudgetMainBindingNavigator.Size = New System.Drawing.Size(965, 25)
        Me.BudgetMainBindingNavigator.TabIndex = 337
        Me.BudgetMainBindingNavigator.Text = "BindingNavigator1"
        Me.BudgetMainBindingNavigator.UseWaitCursor = True
        Me.BudgetMainBindingNavigator.Visible = False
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
        'BudgetMainBindingNavigatorSaveItem
        '
        Me.BudgetMainBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BudgetMainBindingNavigatorSaveItem.Image = CType(resources.GetObject("BudgetMainBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BudgetMainBindingNavigatorSaveItem.Name = "BudgetMainBindingNavigatorSaveItem"
        Me.BudgetMainBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BudgetMainBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BudgetMainDataGridView
        '
        Me.BudgetMainDataGridView.AllowUserToAddRows = False
        Me.BudgetMainDataGridView.AllowUserToDeleteRows = False
        Me.BudgetMainDataGridView.AutoGenerateColumns = False
        Me.BudgetMainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BudgetMainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.BudMainBranch})
        Me.BudgetMainDataGridView.DataSource = Me.BudgetMainBindingSource
        Me.BudgetMainDataGridView.Location = New System.Drawing.Point(845, 330)
        Me.BudgetMainDataGridView.Name = "BudgetMainDataGridView"
        Me.BudgetMainDataGridView.ReadOnly = True
        Me.BudgetMainDataGridView.Size = New System.Drawing.Size(98, 70)
        Me.BudgetMainDataGridView.TabIndex = 337
        Me.BudgetMainDataGridView.UseWaitCursor = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "BDID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "BDID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BudgetName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "BudgetName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "BudgetDescription"
        Me.DataGridViewTextBoxColumn3.HeaderText = "BudgetDescription"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "BudgetStartDT"
        Me.DataGridViewTextBoxColumn4.HeaderText = "BudgetStartDT"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "BudgetEndDT"
        Me.DataGridViewTextBoxColumn5.HeaderText = "BudgetEndDT"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "BudgetAmt"
        Me.DataGridViewTextBoxColumn6.HeaderText = "BudgetAmt"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'BudMainBranch
        '
        Me.BudMainBranch.DataPropertyName = "BudMainBranch"
        Me.BudMainBranch.HeaderText = "BudMainBranch"
        Me.BudMainBranch.Name = "BudMainBranch"
        Me.BudMainBranch.ReadOnly = True
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.CadetBlue
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(845, 230)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(41, 18)
        Me.RectangleShape2.UseWaitCursor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(732, 335)
        Me.ShapeContainer1.TabIndex = 338
        Me.ShapeContainer1.TabStop = False
        Me.ShapeContainer1.UseWaitCursor = True
        '
        'BudgetAssignDataGridView
        '
        Me.BudgetAssignDataGridView.AllowUserToAddRows = False
        Me.BudgetAssignDataGridView.AllowUserToDeleteRows = False
        Me.BudgetAssignDataGridView.AutoGenerateColumns = False
        Me.BudgetAssignDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BudgetAssignDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.BudgetAssignDataGridView.DataSource = Me.BudgetAssignBindingSource
        Me.BudgetAssignDataGridView.Location = New System.Drawing.Point(999, 189)
        Me.BudgetAssignDataGridView.Name = "BudgetAssignDataGridView"
        Me.BudgetAssignDataGridView.ReadOnly = True
        Me.BudgetAssignDataGridView.Size = New System.Drawing.Size(183, 76)
        Me.BudgetAssignDataGridView.TabIndex = 0
        Me.BudgetAssignDataGridView.UseWaitCursor = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "BDAID"
        Me.DataGridViewTextBoxColumn7.HeaderText = "BDAID"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "BudgetAssignName"
        Me.DataGridViewTextBoxColumn9.HeaderText = "BudgetAssignName"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "BudgetAssiLedger"
        Me.DataGridViewTextBoxColumn13.HeaderText = "BudgetAssiLedger"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "BudgetAssiAssignedAmt"
        Me.DataGridViewTextBoxColumn14.HeaderText = "BudgetAssiAssignedAmt"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "BudgetAssiConsumendAmt"
        Me.DataGridViewTextBoxColumn15.HeaderText = "BudgetAssiConsumendAmt"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "BudgetAssiBalanceAmt"
        Me.DataGridViewTextBoxColumn16.HeaderText = "BudgetAssiBalanceAmt"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "BudAssignBranch"
        Me.DataGridViewTextBoxColumn17.HeaderText = "BudAssignBranch"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'BudgetAssignBindingSource
        '
        Me.BudgetAssignBindingSource.DataMember = "BudgetAssign"
        Me.BudgetAssignBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'FillByBudgetAssignNameToolStrip
        '
        Me.FillByBudgetAssignNameToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BudgetAssignNameToolStripLabel, Me.BudgetAssignNameToolStripTextBox, Me.FillByBudgetAssignNameToolStripButton})
        Me.FillByBudgetAssignNameToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByBudgetAssignNameToolStrip.Name = "FillByBudgetAssignNameToolStrip"
        Me.FillByBudgetAssignNameToolStrip.Size = New System.Drawing.Size(1338, 25)
        Me.FillByBudgetAssignNameToolStrip.TabIndex = 339
        Me.FillByBudgetAssignNameToolStrip.Text = "FillByBudgetAssignNameToolStrip"
        Me.FillByBudgetAssignNameToolStrip.UseWaitCursor = True
        Me.FillByBudgetAssignNameToolStrip.Visible = False
        '
        'BudgetAssignNameToolStripLabel
        '
        Me.BudgetAssignNameToolStripLabel.Name = "BudgetAssignNameToolStripLabel"
        Me.BudgetAssignNameToolStripLabel.Size = New System.Drawing.Size(115, 22)
        Me.BudgetAssignNameToolStripLabel.Text = "BudgetAssignName:"
        '
        'BudgetAssignNameToolStripTextBox
        '
        Me.BudgetAssignNameToolStripTextBox.Name = "BudgetAssignNameToolStripTextBox"
        Me.BudgetAssignNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByBudgetAssignNameToolStripButton
        '
        Me.FillByBudgetAssignNameToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByBudgetAssignNameToolStripButton.Name = "FillByBudgetAssignNameToolStripButton"
        Me.FillByBudgetAssignNameToolStripButton.Size = New System.Drawing.Size(144, 22)
        Me.FillByBudgetAssignNameToolStripButton.Text = "FillByBudgetAssignName"
        '
        'BudgetMainTableAdapter
        '
        Me.BudgetMainTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BudgetMainTableAdapter = Me.BudgetMainTableAdapter
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTBLTableAdapter = Nothing
        Me.TableAdapterManager.CountryListTBLTableAdapter = Nothing
        Me.TableAdapterManager.CurrencyHeadTableAdapter = Nothing
        Me.TableAdapterManager.CusTAndCTableAdapter = Nothing
        Me.TableAdapterManager.DataEntryUpdTableAdapter = Nothing
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.ProfitMarginTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTableAdapter = Nothing
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.StateListTBLTableAdapter = Nothing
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
        'BudgetAssignTableAdapter
        '
        Me.BudgetAssignTableAdapter.ClearBeforeFill = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.perdeltxt)
        Me.GroupBox4.Controls.Add(Me.peredittxt)
        Me.GroupBox4.Controls.Add(Me.pernewtxt)
        Me.GroupBox4.Controls.Add(Me.perviewtxt)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(869, 109)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(74, 16)
        Me.GroupBox4.TabIndex = 348
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Permissions"
        '
        'perdeltxt
        '
        Me.perdeltxt.Location = New System.Drawing.Point(188, 19)
        Me.perdeltxt.Name = "perdeltxt"
        Me.perdeltxt.Size = New System.Drawing.Size(50, 20)
        Me.perdeltxt.TabIndex = 345
        '
        'peredittxt
        '
        Me.peredittxt.Location = New System.Drawing.Point(132, 19)
        Me.peredittxt.Name = "peredittxt"
        Me.peredittxt.Size = New System.Drawing.Size(50, 20)
        Me.peredittxt.TabIndex = 344
        '
        'pernewtxt
        '
        Me.pernewtxt.Location = New System.Drawing.Point(73, 19)
        Me.pernewtxt.Name = "pernewtxt"
        Me.pernewtxt.Size = New System.Drawing.Size(50, 20)
        Me.pernewtxt.TabIndex = 343
        '
        'perviewtxt
        '
        Me.perviewtxt.Location = New System.Drawing.Point(17, 19)
        Me.perviewtxt.Name = "perviewtxt"
        Me.perviewtxt.Size = New System.Drawing.Size(50, 20)
        Me.perviewtxt.TabIndex = 342
        '
        'BudgetHead
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(732, 335)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.BudgetAssignDataGridView)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.BudgetMainDataGridView)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.FillByBudgetAssignNameToolStrip)
        Me.Controls.Add(Me.BudgetMainBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "BudgetHead"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BudgetHead"
        Me.UseWaitCursor = True
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.BudgetMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BudgetMainDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.BudgetMainBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BudgetMainBindingNavigator.ResumeLayout(False)
        Me.BudgetMainBindingNavigator.PerformLayout()
        CType(Me.BudgetMainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BudgetAssignDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BudgetAssignBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByBudgetAssignNameToolStrip.ResumeLayout(False)
        Me.FillByBudgetAssignNameToolStrip.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel3 As Panel
    Friend WithEvents ShortKeyTxt As TextBox
    Friend WithEvents ShortKeysBtn As Button
    Friend WithEvents DeleteBtn As Button
    Friend WithEvents EditBtn As Button
    Friend WithEvents NewBtn As Button
    Friend WithEvents HomeBtn As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button5 As Button
    Friend WithEvents TittleHead As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents BudgetMainBindingSource As BindingSource
    Friend WithEvents BudgetMainTableAdapter As DordaFenDBDataSetTableAdapters.BudgetMainTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BudgetMainBindingNavigator As BindingNavigator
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
    Friend WithEvents BudgetMainBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents BudgetMainDataGridView As DataGridView
    Friend WithEvents Button1 As Button
    Friend WithEvents BudName As TextBox
    Friend WithEvents SaveBtn2 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents BudDescription As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents BudEndDt As DateTimePicker
    Friend WithEvents Button2 As Button
    Friend WithEvents BudStartDt As DateTimePicker
    Friend WithEvents Button7 As Button
    Friend WithEvents BudAmount As TextBox
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents BudgetMainDataGridView1 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents BudgetDescriptionTextBox As TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents BudMainBranch As DataGridViewTextBoxColumn
    Friend WithEvents BudgetAssignBindingSource As BindingSource
    Friend WithEvents BudgetAssignTableAdapter As DordaFenDBDataSetTableAdapters.BudgetAssignTableAdapter
    Friend WithEvents BudgetAssignDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents FillByBudgetAssignNameToolStrip As ToolStrip
    Friend WithEvents BudgetAssignNameToolStripLabel As ToolStripLabel
    Friend WithEvents BudgetAssignNameToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByBudgetAssignNameToolStripButton As ToolStripButton
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents perdeltxt As TextBox
    Friend WithEvents peredittxt As TextBox
    Friend WithEvents pernewtxt As TextBox
    Friend WithEvents perviewtxt As TextBox
End Class
